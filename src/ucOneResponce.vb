''' <summary>
''' A user control that shows the result of one insurance-data lookup: the request and response
''' times, the web round-trip time, any error text, and the fields from two response objects.
''' fillForm first blanks every box through clearYourSelf and then writes the timing fields. If the
''' error string is not blank, it stops after showing the error, so the response fields stay empty.
''' Three date fields from the first response pass through a helper that turns dash-separated
''' year-month-day text into a short date. Double-clicking many of the boxes copies their text to
''' the clipboard.
''' </summary>
Public Class ucOneResponce

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' This runs after InitializeComponent because the text boxes exist only from then on; it
        ' blanks any text the designer set.
        clearYourSelf()
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' This covers every box that fillForm writes, so a control that is reused shows no values left
    ''' over from an earlier result.
    ''' </summary>
    Public Sub clearYourSelf()
        txtLBO.Text = ""
        txtBZK.Text = ""
        txtJMBG.Text = ""
        txtPrezime.Text = ""
        txtIme.Text = ""
        txtFilijala.Text = ""
        txtIspostava.Text = ""
        txtOO.Text = ""
        txtPOO.Text = ""
        txtOverenaDo.Text = ""
        txtTrajno.Text = ""
        txtDatumOdjave.Text = ""
        txtDatumPonistavanja.Text = ""
        txtDatumVremeZahteva.Text = ""
        txtVremeOdgovora.Text = ""
        txtInternetOdziv.Text = ""
        txtGreska.Text = ""

        txtOpstina.Text = ""
        txtUlica.Text = ""
        txtBroj.Text = ""
        txtSrodstvo.Text = ""
        txtSrednjeIme.Text = ""
        txtBZKNosioca.Text = ""
        txtLBONosioca.Text = ""
        txtJMBGNosioca.Text = ""
        txtPrezimeNosioca.Text = ""
        txtImeNosioca.Text = ""
        txtUpozorenje.Text = ""

        txtDrzavaOznaka.Text = ""
        txtDrzavaNaziv.Text = ""
        txtObveznikPibJmbg.Text = ""
        txtObveznikNaziv.Text = ""
        txtObveznikSediste.Text = ""
        txtAktivnaPolisa.Text = ""
        txtOOCR.Text = ""

    End Sub

    ''' <summary>
    ''' The two response objects are read only when inError is blank. Any exception is swallowed, so
    ''' the boxes stay filled only up to the line that failed; for example, a Nothing inError throws
    ''' at Trim and leaves only the timing boxes filled.
    ''' </summary>
    Public Sub fillForm(ByRef inResponce As classes.GetInsuranceDataFResponse, ByVal inError As String, ByVal vremeZahteva As Date, ByVal vremeOdziva As Date, ByVal WebVreme As Decimal, ByRef inResponceFObv As classes.GetInsuranceDataFObvResponse)
        Try
            clearYourSelf()

            txtDatumVremeZahteva.Text = vremeZahteva.ToShortDateString & " " & vremeZahteva.ToLongTimeString
            txtVremeOdgovora.Text = vremeOdziva.ToShortDateString & " " & vremeOdziva.ToLongTimeString

            ' With no digit count given, FormatNumber follows the current regional number
            ' settings.
            txtInternetOdziv.Text = FormatNumber(WebVreme)

            ' The error check comes before the response fields, so an error result shows only the
            ' timing and the error message.
            If inError.Trim.Length > 0 Then
                txtGreska.Text = inError.Trim
                Exit Sub
            End If

            With inResponce
                txtBroj.Text = .broj
                txtBZKNosioca.Text = .brojZkNnosilac
                txtBZK.Text = .brojZk
                txtDatumOdjave.Text = getDateYYYY_MM_DD_to_DD_MM_YYYY(.datumOdjave)
                txtDatumPonistavanja.Text = getDateYYYY_MM_DD_to_DD_MM_YYYY(.datumPonistavanja)
                txtFilijala.Text = .filijala
                txtIme.Text = .ime
                txtImeNosioca.Text = .imeNosioca
                txtIspostava.Text = .ispostava
                txtJMBG.Text = .jmbg
                txtJMBGNosioca.Text = .jmbgNosioca
                txtLBO.Text = .lbo
                txtLBONosioca.Text = .lboNosilac
                txtOO.Text = .oo
                txtPOO.Text = .poo
                txtOOCR.Text = .ooCR
                txtOpstina.Text = .opstina
                txtOverenaDo.Text = getDateYYYY_MM_DD_to_DD_MM_YYYY(.overenaDo)
                txtPrezime.Text = .prezime
                txtPrezimeNosioca.Text = .prezimeNosioca
                txtSrednjeIme.Text = .srednjeIme
                txtSrodstvo.Text = .srodstvo
                txtTrajno.Text = .trajno
                txtUlica.Text = .ulica
                txtUpozorenje.Text = .up
                txtAktivnaPolisa.Text = .polisaAktivna
            End With

            ' The second response supplies only the country and taxpayer fields.
            With inResponceFObv
                txtDrzavaOznaka.Text = .drzavaOznaka
                txtDrzavaNaziv.Text = .drzavaNaziv
                txtObveznikPibJmbg.Text = .obveznikPibJmbg
                txtObveznikNaziv.Text = .obveznikNaziv
                txtObveznikSediste.Text = .obveznikSediste
            End With

            ' This forces an immediate repaint so the new values appear even if the caller keeps
            ' the UI thread busy.
            Me.Refresh()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' One handler serves many boxes; sender is cast to TextBox, and any clipboard failure is
    ''' ignored.
    ''' </summary>
    Private Sub txtBroj_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBroj.DoubleClick, txtBZK.DoubleClick, txtBZKNosioca.DoubleClick, txtDatumOdjave.DoubleClick, _
    txtDatumPonistavanja.DoubleClick, txtFilijala.DoubleClick, txtIme.DoubleClick, txtImeNosioca.DoubleClick, _
    txtIspostava.DoubleClick, txtJMBG.DoubleClick, txtJMBGNosioca.DoubleClick, txtLBO.DoubleClick, txtLBONosioca.DoubleClick, _
    txtOO.DoubleClick, txtPOO.DoubleClick, txtOpstina.DoubleClick, txtOverenaDo.DoubleClick, txtPrezime.DoubleClick, _
    txtPrezimeNosioca.DoubleClick, txtSrednjeIme.DoubleClick, txtSrodstvo.DoubleClick, txtTrajno.DoubleClick, txtUlica.DoubleClick, _
    txtUpozorenje.DoubleClick, txtGreska.DoubleClick, txtDatumVremeZahteva.DoubleClick, txtVremeOdgovora.DoubleClick, txtInternetOdziv.DoubleClick
        Try
            Clipboard.SetDataObject(CType(sender, TextBox).Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The input is returned unchanged unless it splits on dashes into exactly three parts that
    ''' parse into a valid Date. A month of 13, for example, makes the Date constructor throw, so
    ''' the original text comes back.
    ''' </summary>
    Private Function getDateYYYY_MM_DD_to_DD_MM_YYYY(ByVal inDate As String) As String
        getDateYYYY_MM_DD_to_DD_MM_YYYY = inDate
        Try
            Dim inDateSplit As String() = inDate.Split(New Char() {"-"})

            If inDateSplit.Length = 3 Then
                Dim y As Integer = Integer.Parse(inDateSplit(0))
                Dim m As Integer = Integer.Parse(inDateSplit(1))
                Dim dStr As String = inDateSplit(2)
                ' Only the text before the first space counts as the day, so a trailing time part
                ' is dropped.
                Dim d As Integer = Integer.Parse(dStr.Split(New Char() {" "})(0))

                Dim vrDat As New Date(y, m, d)

                getDateYYYY_MM_DD_to_DD_MM_YYYY = vrDat.ToShortDateString
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' The dash-separated parts are put in reverse order, each followed by a dot, so "yyyy-mm-dd"
    ''' becomes "dd.mm.yyyy." with a trailing dot. Blank input gives an empty string, and an
    ''' exception returns the input as given.
    ''' </summary>
    Public Function getDateString(ByVal inDateString As String) As String
        getDateString = ""
        Try
            Dim outDate As String = ""


            If inDateString.Trim.Length > 0 Then
                Dim inDateSplit As String() = inDateString.Split(New Char() {"-"})
                For Each item As String In inDateSplit
                    outDate = item & "." & outDate
                Next
            End If

            getDateString = outDate
        Catch ex As Exception
            getDateString = inDateString
        End Try
    End Function

End Class
