''' <summary>
''' Checks how the main window keeps the service API key in the INI file of the test folder. A
''' missing file is created with an empty ApiKey under [paramKeys], and a saved key is shown. A
''' typed key shows Save and Cancel and disables the connection test until it is saved, and is then
''' written back in place.
''' </summary>
Public Class ApiKeyTests
    Inherits TempFolderTest

    <Fact>
    Public Sub StartWithoutIniCreatesItWithAnEmptyKey()
        Dim f As frmMain = showMain()

        Assert.True(f.Visible)
        Assert.Equal({"[paramKeys]", "ApiKey="}, IO.File.ReadAllLines(iniFileName))
        Assert.Equal("", f.txtApiKey.Text)
        Assert.False(f.btnSave.Visible)
    End Sub

    <Fact>
    Public Sub StartShowsTheSavedKey()
        IO.File.WriteAllLines(iniFileName, {"[paramKeys]", "ApiKey=saved-key"})

        Assert.Equal("saved-key", showMain().txtApiKey.Text)
    End Sub

    <Fact>
    Public Sub TypedKeyIsSavedOrCancelled()
        IO.File.WriteAllLines(iniFileName, {"[paramKeys]", "Other=1", "ApiKey=old", "[more]", "x=y"})
        Dim f As frmMain = showMain()

        f.txtApiKey.Text = "new-key"
        Assert.True(f.btnSave.Visible)
        Assert.True(f.btnCancel.Visible)
        Assert.False(f.btnTestConn.Enabled)
        f.btnSave.PerformClick()

        Assert.Equal("new-key", New IniFile(iniFileName, True).GetKey("ApiKey", "paramKeys").Value)
        ' Saving rewrites the whole file through IniFile, so other keys and sections keep their
        ' order and only the ApiKey line changes.
        Assert.Equal({"[paramKeys]", "Other=1", "ApiKey=new-key", "[more]", "x=y"}, IO.File.ReadAllLines(iniFileName))
        Assert.False(f.btnSave.Visible)
        Assert.True(f.btnTestConn.Enabled)

        f.txtApiKey.Text = "typed"
        f.btnCancel.PerformClick()
        Assert.Equal("new-key", f.txtApiKey.Text)
        Assert.False(f.btnCancel.Visible)
    End Sub

End Class
