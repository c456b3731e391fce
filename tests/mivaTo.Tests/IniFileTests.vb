''' <summary>
''' Checks that a missing ApiKey is appended after the sections already in the file, that lookups
''' ignore case, and that commented sections and keys and their comments are written behind ";".
''' </summary>
Public Class IniFileTests
    Inherits TempFolderTest

    <Fact>
    Public Sub StartAddsTheMissingKeyBesideOtherSections()
        IO.File.WriteAllLines(iniFileName, {"[other]", "x=y"})

        Assert.Equal("", showMain().txtApiKey.Text)
        Assert.Equal({"[other]", "x=y", "[paramKeys]", "ApiKey="}, IO.File.ReadAllLines(iniFileName))
    End Sub

    <Fact>
    Public Sub ReadSkipsCommentsAndLinesOutsideSections()
        ' The parser drops "lost=1" because it comes before any section, and trims the section
        ' name to "Main". It skips ";a=b" and "junk", and splits " Name = a=b " at its first "="
        ' only, so the value keeps "a=b".
        IO.File.WriteAllLines(iniFileName, {"lost=1", " [ Main ] ", ";a=b", "junk", " Name = a=b "})
        Dim ini As New IniFile(iniFileName, True)

        Assert.Equal(1, ini.GetSections.Count)
        Assert.Equal("a=b", ini.GetKey("name", "main").Value)
        Assert.Null(ini.GetKey("a", "Main"))
        Assert.Null(ini.GetKey("lost", "Main"))
        Assert.Null(ini.GetKey("Name", "none"))
        Assert.Equal(0, New IniFile(iniFileName, False).GetSections.Count)
        Assert.Equal(0, New IniFile("missing.INI", True).GetSections.Count)
    End Sub

    <Fact>
    Public Sub SaveWritesCommentedEntriesBehindSemicolon()
        Dim ini As New IniFile(iniFileName, True)
        ini.AddSection("old", True)
        ini.AddKey("k", "v", "new", False, "note")
        ini.AddKey("off", "1", "new", True, Nothing)
        ini.Save(iniFileName)

        Assert.Equal({";[old]", "[new]", ";note", "k=v", ";off=1"}, IO.File.ReadAllLines(iniFileName))
    End Sub

End Class
