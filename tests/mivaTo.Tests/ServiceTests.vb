''' <summary>
''' Needs the stand-in for the fund's web service running (stubs/start.sh), which accepts test-api-key.
''' </summary>
Public Class ServiceTests
    Inherits TempFolderTest

    ''' <summary>
    ''' The key written here is read from the INI when the form starts and is used as its API key.
    ''' </summary>
    Private Function showMainWithKey() As frmMain
        IO.File.WriteAllLines(iniFileName, {"[paramKeys]", "ApiKey=test-api-key"})
        ' As the connection check does before the lookups are enabled.
        common.ukiniSSL()
        Return showMain()
    End Function

    <Fact>
    Public Sub PingTellsWhetherTheKeyConnects()
        common.ukiniSSL()

        ' A wrong key does not throw; ping reports status False instead.
        Assert.True(common.ping("test-api-key").status)
        Assert.False(common.ping("wrong-key").status)
    End Sub

    <Fact>
    Public Sub InsuranceCheckFillsThePersonAndThePayer()
        Dim f As frmMain = showMainWithKey()
        ' The LBO is typed with dashes, and the check leaves only its eleven digits in the box.
        f.txtLBO.Text = "123-4567-8901"
        f.txtBZK.Text = "100200300"
        ' Set directly because the connection check that would enable the lookups is not run.
        f.btnTestByLBO.Enabled = True
        f.btnTestByLBO.PerformClick()

        Dim uc As ucOneResponce = f.UcOneResponce1
        Assert.Equal("12345678901", f.txtLBO.Text)
        Assert.Equal({"Petar", "Marko", "Petrović", "12345678901", "100200300", "0101980710018", New Date(2027, 6, 30).ToShortDateString, ""},
                     {uc.txtIme.Text, uc.txtSrednjeIme.Text, uc.txtPrezime.Text, uc.txtLBO.Text, uc.txtBZK.Text, uc.txtJMBG.Text, uc.txtOverenaDo.Text, uc.txtDatumOdjave.Text})
        Assert.Equal({"RS", "Srbija", "100123456", "Primer d.o.o.", "Beograd"},
                     {uc.txtDrzavaOznaka.Text, uc.txtDrzavaNaziv.Text, uc.txtObveznikPibJmbg.Text, uc.txtObveznikNaziv.Text, uc.txtObveznikSediste.Text})
        ' Each reply is also written as JSON into the current folder, which is the test's own
        ' empty folder.
        Assert.Contains("""brojZk"":""100200300""", IO.File.ReadAllText("zk_FResponse.json"))
        Assert.Contains("""obveznikNaziv"":""Primer d.o.o.""", IO.File.ReadAllText("zk_obveznik_FObvResponse.json"))

        ' This BZK matches no insured person with this LBO, so both the person and the payer
        ' fields filled by the first lookup must be cleared.
        f.txtBZK.Text = "400500600"
        f.btnTestByLBO.PerformClick()
        Assert.Equal("", uc.txtIme.Text)
        Assert.Equal("", uc.txtObveznikNaziv.Text)
    End Sub

    <Fact>
    Public Sub RilCheckListsTheChosenDoctors()
        Dim f As frmMain = showMainWithKey()
        f.txtLBO.Text = "12345678901"
        f.txtJMBG.Text = "0101980710018"
        f.btnRILByJMBG.Enabled = True
        f.btnRILByJMBG.PerformClick()

        ' Each row is flattened to the texts of its subitems, the first subitem being the item's
        ' own text.
        Dim rows = f.UcOneResponceRIL1.lvIzjave.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text).ToArray()).ToArray()
        Assert.Equal(
            {New Date(2020, 3, 15).ToShortDateString, "Jovanović Ana", "Opšta medicina", "Dom zdravlja Vračar", "501234", "1010", "07101"},
            rows(0))
        Assert.Equal(
            {New Date(2021, 9, 1).ToShortDateString, "Nikolić Milan", "Stomatologija", "Dom zdravlja Stari grad", "502345", "1040", "07102"},
            rows(1))
        Assert.Equal(2, rows.Length)
        ' The lookup switches to the second tab, where the chosen doctors are listed.
        Assert.Equal(1, f.TabControl1.SelectedIndex)

        ' A failed lookup hands on a response without its list of doctors: the tab says so.
        f.UcOneResponceRIL1.fillForm(New classes.IzabraniLekarResponse, "", Now, Now, 0)
        Assert.NotEqual("", f.UcOneResponceRIL1.txtGreska.Text)
    End Sub

End Class
