Imports mivaTo.classes
Imports mivaTo.common

Public Class frmMain


    Dim peltenexRFZOWebServisINI As IniFile
    Dim mainSection As String = "paramKeys"
    Dim peltenexRFZOWebServisIniFileName As String = "peltenexRFZOWebService.INI"
    ''' <summary>
    ''' Filled once per form instance with the default keys that getPeltenexRFZOWebServisINI adds
    ''' when they are absent from the file.
    ''' </summary>
    Dim keyColl As Collection = getKeyColl()
    Dim ApiKey As String = ""
    ''' <summary>
    ''' Starts True so that Load's own assignment to txtApiKey.Text does not raise the Save/Cancel
    ''' state. It is set to True around every programmatic change to the text box.
    ''' </summary>
    Dim setUpInProgress As Boolean = True

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        peltenexRFZOWebServisINI = getPeltenexRFZOWebServisINI()
        ApiKey = peltenexRFZOWebServisINI.GetKey("ApiKey", mainSection).Value
        txtApiKey.Text = ApiKey

        ' The help file is expected next to the executable; the Pomoć menu item opens whatever
        ' path is stored here.
        peltenexHelpProvider.HelpNamespace = Application.StartupPath + "\peltenexHelp.chm"
        setUpInProgress = False
    End Sub
    ''' <summary>
    ''' Opens the INI file and makes sure it has mainSection and every key from keyColl. Missing
    ''' keys are added with their default value, and the file is saved after each addition. On any
    ''' exception it shows the message and still returns the partly prepared object, so Load
    ''' continues.
    ''' </summary>
    Private Function getPeltenexRFZOWebServisINI() As IniFile

        Dim peltenexRFZOWebServisINI As New IniFile(peltenexRFZOWebServisIniFileName, True)
        Try
            Dim k As Key
            ' A file with no sections gets mainSection created and saved first, so the key loop
            ' below has a section to add into.
            If peltenexRFZOWebServisINI.GetSections.Count = 0 Then
                peltenexRFZOWebServisINI.AddSection(mainSection, False)
                peltenexRFZOWebServisINI.Save(peltenexRFZOWebServisIniFileName)
            End If
            For Each k In keyColl
                If IsNothing(peltenexRFZOWebServisINI.GetKey(k.Name, mainSection)) Then
                    peltenexRFZOWebServisINI.AddKey(k.Name, k.Value, mainSection, False, Nothing)
                    peltenexRFZOWebServisINI.Save(peltenexRFZOWebServisIniFileName)
                End If
            Next
            getPeltenexRFZOWebServisINI = peltenexRFZOWebServisINI
        Catch ex As Exception
            MsgBox(ex.Message)
            getPeltenexRFZOWebServisINI = peltenexRFZOWebServisINI
        End Try
    End Function
    ''' <summary>
    ''' Declares the keys the INI file must contain and their defaults; here only ApiKey with an
    ''' empty value.
    ''' </summary>
    Private Function getKeyColl() As Collection
        getKeyColl = New Collection
        getKeyColl.Add(New Key("ApiKey", "", False))
    End Function
    ''' <summary>
    ''' Writes the edited key to the INI file and makes it the value Cancel reverts to. Then it
    ''' hides Save/Cancel and re-enables the connection test. The Finally clears setUpInProgress
    ''' even when saving fails.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            setUpInProgress = True
            peltenexRFZOWebServisINI.ChangeValue("ApiKey", mainSection, txtApiKey.Text)
            peltenexRFZOWebServisINI.Save(peltenexRFZOWebServisIniFileName)
            ApiKey = txtApiKey.Text
            btnCancel.Visible = False
            btnSave.Visible = False
            btnTestConn.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "peltenex RFZO Web servis")
        Finally
            setUpInProgress = False
        End Try
    End Sub


    ''' <summary>
    ''' Restores the last saved key. The flag is raised first so the text reset does not re-show the
    ''' buttons it just hid.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        setUpInProgress = True
        btnCancel.Visible = False
        btnSave.Visible = False
        btnTestConn.Enabled = True
        txtApiKey.Text = ApiKey
        setUpInProgress = False
    End Sub

    Private Sub txtApiKey_TextChanged(sender As Object, e As EventArgs) Handles txtApiKey.TextChanged
        If setUpInProgress Then
        Else
            btnCancel.Visible = True
            btnSave.Visible = True
            btnTestConn.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Double-clicking any of the four input boxes replaces its text with the clipboard text.
    ''' Clipboard failures are swallowed so the box keeps its old text.
    ''' </summary>
    Private Sub txtApiKey_DoubleClick(sender As Object, e As EventArgs) Handles txtApiKey.DoubleClick, txtLBO.DoubleClick, txtBZK.DoubleClick, txtJMBG.DoubleClick
        Try
            CType(sender, TextBox).Text = Clipboard.GetText()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IzlazToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzlazToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OStomisuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OStomisuToolStripMenuItem.Click
        MsgBox(getAssAtribute(assAtributes.AssemblyTitleAttribute) & vbCrLf &
               "Verzija: " & getAssAtribute(assAtributes.AssemblyVersionAttribute) & vbCrLf &
               getAssAtribute(assAtributes.AssemblyCompanyAttribute), MsgBoxStyle.Information, "peltenex RFZO Web servis")
    End Sub

    Private Sub PomoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PomoToolStripMenuItem.Click
        Help.ShowHelp(Me, peltenexHelpProvider.HelpNamespace)
    End Sub

    Private Sub clearUcResponces()
        UcOneResponce1.clearYourSelf()
        UcOneResponceRIL1.clearYourSelf()
        UcOneResponce1.Refresh()
        UcOneResponceRIL1.Refresh()
    End Sub


    ''' <summary>
    ''' Disables all three lookup buttons before testing and re-enables them only when the ping
    ''' reports status True. A false status or any exception leaves them disabled.
    ''' </summary>
    Private Sub btnTestConn_Click(sender As Object, e As EventArgs) Handles btnTestConn.Click
        btnRILByJMBG.Enabled = False
        btnTestByBZK.Enabled = False
        btnTestByLBO.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        Try
            ukiniSSL()
            ' The inner handler reports ping failures. The outer one catches errors from ukiniSSL
            ' and labels the message as a system error. Finally restores the cursor in every case.
            Try
                Dim ping As PingResponse = common.ping(txtApiKey.Text)
                If ping.status = True Then
                    MsgBox("Konekcija na RFZO servis postoji", MsgBoxStyle.Information, "peltenex RFZO Web servis")
                    btnRILByJMBG.Enabled = True
                    btnTestByBZK.Enabled = True
                    btnTestByLBO.Enabled = True
                Else
                    MsgBox("Ne postoji konekcija na RFZO servis" & vbCrLf, MsgBoxStyle.Critical, "peltenex RFZO Web servis")
                End If
            Catch ex As Exception
                MsgBox("Ne postoji konekcija na RFZO servis" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "peltenex RFZO Web servis")
            End Try
        Catch ex As Exception
            MsgBox("Ne postoji konekcija na RFZO servis" & vbCrLf & "Sistemska poruka o grešci:" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "peltenex RFZO Web servis")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnTestByLBO_Click(sender As Object, e As EventArgs) Handles btnTestByLBO.Click
        ' ApiKey takes the typed text here, so a later Cancel restores this text rather than the
        ' value in the INI file.
        ApiKey = txtApiKey.Text
        txtLBO.Text = removeNotDigits(txtLBO.Text)
        ' The LBO is checked after removeNotDigits has rewritten the box. For example,
        ' "123-456-789 01" becomes "12345678901" (11 characters) and passes. The BZK is only
        ' required to be non-empty.
        If txtLBO.Text.Length <> 11 Then
            MsgBox("LBO nema tačno 11 cifara", MsgBoxStyle.Information, "peltenex RFZO Web servis test")
        ElseIf txtBZK.Text.Length = 0 Then
            MsgBox("BZK je obavezan podatak", MsgBoxStyle.Information, "peltenex RFZO Web servis test")
        Else
            clearUcResponces()
            Cursor.Current = Cursors.WaitCursor
            doTest(txtLBO.Text.Trim, txtBZK.Text, UcOneResponce1, txtApiKey.Text)
            TabControl1.SelectedIndex = 0
            Beep()
            Cursor.Current = Cursors.Default

        End If
    End Sub
    ''' <summary>
    ''' Runs two service calls with the same LBO/BZK request, for the insured person's data and the
    ''' obveznik data, and hands both results to the control. On an exception the control gets
    ''' Nothing for both responses plus the message.
    ''' </summary>
    Private Sub doTest(currLBO As String, currBZK As String, ByRef currUcOneResponce As ucOneResponce, currApyKey As String)
        Dim t0, t1 As Date
        Dim dltT As Decimal
        Dim greska As String
        Try
            currUcOneResponce.clearYourSelf()
            greska = ""
            Dim _getInsuranceDataFResponse As New GetInsuranceDataFResponse
            Dim _getInsuranceDataFObvResponse As New GetInsuranceDataFObvResponse
            Try
                ' With an empty LBO or BZK no call is made, and fillForm receives the freshly
                ' constructed empty response objects.
                If currLBO.Length > 0 And currBZK.Length > 0 Then
                    Dim req As New GetInsuranceDataRequest
                    req.lbo = currLBO
                    req.zk = currBZK
                    t0 = Now
                    _getInsuranceDataFResponse = common.getOsiguranikByLBO_ZK(currApyKey, req)
                    _getInsuranceDataFObvResponse = common.getOsiguranikByLBO_ZKObveznik(currApyKey, req)
                End If
                t1 = Now
                ' Date ticks are 100 ns, so dividing by 10000 gives milliseconds. For example, a
                ' 2.5 s call spans 25,000,000 ticks and gives 2500.
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponce.fillForm(_getInsuranceDataFResponse, greska, t0, t1, dltT, _getInsuranceDataFObvResponse)
            Catch ex As Exception
                greska = ex.Message
                t1 = Now
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponce.fillForm(Nothing, greska, t0, t1, dltT, Nothing)
            Finally

            End Try
            ' Blocks the UI thread for three seconds after every LBO/BZK lookup, whether it
            ' succeeded or failed.
            Threading.Thread.Sleep(3000)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "peltenex RFZO Web servis test")
        End Try
    End Sub
    ''' <summary>
    ''' On a failed service call the inner handler fills the control with the error, a zero duration
    ''' and the current time as both timestamps, then leaves the method through Exit Sub.
    ''' </summary>
    Private Sub doTestRIL_LBO(currLBO As String, currJMBG As String, ByRef currUcOneResponceRIL As ucOneResponceRIL, currApyKey As String)
        Dim t0, t1 As Date
        Dim dltT As Decimal
        Dim greska As String
        Try
            greska = ""
            currUcOneResponceRIL.clearYourSelf()
            Dim _izabraniLekarResponse As New IzabraniLekarResponse
            Try
                Try
                    Dim req As New IzabraniLekarRequest
                    req.lbo = currLBO
                    req.jmbg = currJMBG
                    t0 = Now
                    _izabraniLekarResponse = common.getIzabraniLekariByLBO_JMBG(currApyKey, req)
                    t1 = Now
                    dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                    currUcOneResponceRIL.fillForm(_izabraniLekarResponse, greska, t0, t1, dltT)
                Catch ex As Exception
                    currUcOneResponceRIL.fillForm(Nothing, ex.Message, Now, Now, 0)

                    Exit Sub
                End Try
                t1 = Now
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponceRIL.fillForm(_izabraniLekarResponse, greska, t0, t1, dltT)
            Catch ex As Exception
                greska = ex.Message
                t1 = Now
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponceRIL.fillForm(Nothing, greska, t0, t1, dltT)
            Finally

            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "peltenex RFZO Web RIL servis test")
        End Try
    End Sub
    ''' <summary>
    ''' Calls ukiniSSL before validating. JMBG must have exactly 13 digits after removeNotDigits.
    ''' The LBO is checked only by length, with no digit stripping in this handler, so "1234567890a"
    ''' (11 characters) passes.
    ''' </summary>
    Private Sub btnRILByJMBG_Click(sender As Object, e As EventArgs) Handles btnRILByJMBG.Click
        ukiniSSL()
        txtJMBG.Text = removeNotDigits(txtJMBG.Text)
        If txtJMBG.Text.Length <> 13 Then
            MsgBox("JMBG nema tačno 13 cifara", MsgBoxStyle.Information, "peltenex RFZO Web RIL servis test")
        ElseIf txtLBO.Text.Length <> 11 Then
            MsgBox("LBO nema tačno 11 cifara", MsgBoxStyle.Information, "peltenex RFZO Web servis test")
        Else
            clearUcResponces()
            Cursor.Current = Cursors.WaitCursor
            doTestRIL_LBO_JMBG(txtLBO.Text, txtJMBG.Text.Trim, UcOneResponceRIL1, txtApiKey.Text)
            ' Shows the second tab, where UcOneResponceRIL1 displays the chosen-doctor result.
            TabControl1.SelectedIndex = 1
            Beep()
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Looks up the chosen doctor by LBO and JMBG and passes the response and elapsed milliseconds
    ''' to the RIL control. A service exception fills the control with the message and a zero
    ''' duration, then exits.
    ''' </summary>
    Private Sub doTestRIL_LBO_JMBG(currLBO As String, currJMBG As String, ByRef currUcOneResponceRIL As ucOneResponceRIL, currApyKey As String)
        Dim t0, t1 As Date
        Dim dltT As Decimal
        Dim greska As String
        Try
            greska = ""
            currUcOneResponceRIL.clearYourSelf()
            Dim _izabraniLekarResponse As New IzabraniLekarResponse
            Try
                Try
                    ' If either value is empty, no call is made and the control is filled with the
                    ' empty response object created above.
                    If currLBO.Length > 0 And currJMBG.Length > 0 Then
                        Dim req As New IzabraniLekarRequest
                        req.lbo = currLBO
                        req.jmbg = currJMBG
                        t0 = Now
                        _izabraniLekarResponse = common.getIzabraniLekariByLBO_JMBG(currApyKey, req)
                    End If
                    t1 = Now
                    dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                    currUcOneResponceRIL.fillForm(_izabraniLekarResponse, greska, t0, t1, dltT)
                Catch ex As Exception
                    currUcOneResponceRIL.fillForm(Nothing, ex.Message, Now, Now, 0)
                    Exit Sub
                End Try
                t1 = Now
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponceRIL.fillForm(_izabraniLekarResponse, greska, t0, t1, dltT)
            Catch ex As Exception
                greska = ex.Message
                t1 = Now
                dltT = CDec((t1.Ticks - t0.Ticks) / 10000)
                currUcOneResponceRIL.fillForm(Nothing, greska, t0, t1, dltT)
            Finally

            End Try
        Catch ex As Exception
            ' Catches failures outside the service call, for example from clearYourSelf, and shows
            ' them in a dialog instead of in the control.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "peltenex RFZO Web RIL servis test")
        End Try
    End Sub

End Class
