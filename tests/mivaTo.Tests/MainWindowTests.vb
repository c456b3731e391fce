''' <summary>
''' Checks main-window behaviour that needs no web service. The Izlaz menu item closes and disposes
''' the form, and assembly attributes are read through common.getAssAtribute, with empty text for 0.
''' Double-clicking pastes the clipboard into the main LBO box but copies a box on the insurance tab
''' to the clipboard.
''' </summary>
Public Class MainWindowTests
    Inherits TempFolderTest

    Private Sub doubleClick(ByVal box As TextBox)
        ' OnDoubleClick is protected, so it is reached through reflection on Control to raise the
        ' DoubleClick event that the form handles, as a real double-click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub IzlazClosesTheMainWindow()
        Dim f As frmMain = showMain()

        f.IzlazToolStripMenuItem.PerformClick()

        Assert.False(f.Visible)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AssemblyAttributesComeFromTheProgram()
        Assert.Equal("peltenex RFZO Web service", common.getAssAtribute(assAtributes.AssemblyTitleAttribute))
        Assert.Equal("1.0.0.0", common.getAssAtribute(assAtributes.AssemblyVersionAttribute))
        Assert.Equal("peltenex", common.getAssAtribute(assAtributes.AssemblyCompanyAttribute))
        Assert.Equal("", common.getAssAtribute(assAtributes.AssemblyTrademarkAttribute))
        Assert.Equal("", common.getAssAtribute(0))
    End Sub

    <Fact>
    Public Sub DoubleClickPastesIntoMainBoxesAndCopiesFromTheInsuranceTab()
        Dim f As frmMain = showMain()
        Clipboard.SetText("12345678901")

        doubleClick(f.txtLBO)
        Assert.Equal("12345678901", f.txtLBO.Text)

        f.UcOneResponce1.txtPrezime.Text = "Petrović"
        doubleClick(f.UcOneResponce1.txtPrezime)
        Assert.Equal("Petrović", Clipboard.GetText())
    End Sub

End Class
