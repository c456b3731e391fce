''' <summary>
''' Displays one chosen-doctor response. clearYourSelf empties every text box and the list; it runs
''' once at construction and again at the start of each fillForm call, so nothing from an earlier
''' call survives. fillForm writes the request and response timestamps and the web duration, then
''' either shows the error text or adds one list row per doctor. Dates in those rows are reformatted
''' by getDateYYYY_MM_DD_to_DD_MM_YYYY. Any exception while filling ends up in the error box.
''' </summary>
Public Class ucOneResponceRIL

    Public Sub New()

        ' The InitializeComponent() call is required for Windows Forms designer support.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.clearYourSelf()
    End Sub

    Public Sub clearYourSelf()

        txtDatumVremeZahteva.Text = ""
        txtVremeOdgovora.Text = ""
        txtInternetOdziv.Text = ""

        txtGreska.Text = ""

        txtCode.Text = ""
        txtMessage.Text = ""

        lvIzjave.Items.Clear()

    End Sub

    Public Sub fillForm(ByRef inResponce As classes.IzabraniLekarResponse, _
                        ByVal inError As String, _
                        ByVal vremeZahteva As DateTime, _
                        ByVal vremeOdziva As DateTime, _
                        ByVal WebVreme As Decimal)

        Try

            clearYourSelf()

            txtDatumVremeZahteva.Text = vremeZahteva.ToShortDateString & " " & vremeZahteva.ToLongTimeString
            txtVremeOdgovora.Text = vremeOdziva.ToShortDateString & " " & vremeOdziva.ToLongTimeString
            txtInternetOdziv.Text = FormatNumber(WebVreme)

            ' A non-blank error wins: it is shown trimmed and the list stays empty, while the
            ' times above remain filled.
            If inError.Trim.Length > 0 Then
                Me.txtGreska.Text = inError.Trim
                Exit Sub
            End If

            'data Izjavi

            Dim lvIzv As ListViewItem

            For Each izabraniLekar As classes.IzabraniLekarResponseElement In inResponce.izabraniLekari

                lvIzv = New ListViewItem()
                ' The row text is the start date, and the sub-items follow in a fixed order: full
                ' name, specialty name, institution name, ID number, specialty code, institution
                ' code.
                lvIzv.Text = getDateYYYY_MM_DD_to_DD_MM_YYYY(izabraniLekar.vaziOd)

                lvIzv.SubItems.Add(izabraniLekar.prezimeLekara.Trim & " " & izabraniLekar.imeLekara.Trim)
                lvIzv.SubItems.Add(izabraniLekar.nazivSpecijalnostiLekara)
                lvIzv.SubItems.Add(izabraniLekar.nazivUstanoveLekara)
                lvIzv.SubItems.Add(izabraniLekar.idBrojLekara)
                lvIzv.SubItems.Add(izabraniLekar.sifraSpecijalnostiLekara)
                lvIzv.SubItems.Add(izabraniLekar.sifraUstanoveLekara)

                lvIzjave.Items.Add(lvIzv)

            Next

            Me.Refresh()

        Catch ex As Exception
            Me.txtGreska.Text = ex.Message
        End Try

    End Sub

    Private Function getDateYYYY_MM_DD_to_DD_MM_YYYY(ByVal inDate As String) As String

        Try

            ' Expects year-month-day separated by '-', with the day part possibly followed by a
            ' space and a time. The third piece is split again on space so that only its first
            ' token is parsed as the day.
            Dim sp() As String = inDate.Split(New Char() {"-"c})

            Dim Godina As Integer = Integer.Parse(sp(0))
            Dim Mesec As Integer = Integer.Parse(sp(1))

            Dim pstr$ = sp(2)
            Dim sp2() As String = pstr$.Split(New Char() {" "c})
            Dim Dan As Integer = Integer.Parse(sp2(0))

            Dim vrDat As DateTime = New DateTime(Godina, Mesec, Dan)

            Return vrDat.ToShortDateString

        Catch ex As Exception
            ' Too few pieces, non-numeric parts or an impossible date all fall back to the input
            ' text unchanged.
            Return inDate
        End Try

    End Function

End Class
