Namespace classes

    ''' <summary>
    ''' Request and response types of the health insurance fund web service, as JavaScriptSerializer
    ''' writes and fills them. Dates come as "yyyy-MM-dd" text, optionally with a time after a space.
    ''' </summary>
    Public Class PingResponse
        ''' <summary>
        ''' The test ping with a wrong key gets False here rather than an exception.
        ''' </summary>
        Public Property status As Boolean
    End Class

    ''' <summary>
    ''' The service matches both values against one insured person: lbo against its lbo and zk
    ''' against its brojZk.
    ''' </summary>
    Public Class GetInsuranceDataRequest
        Public Property lbo As String
        Public Property zk As String
    End Class

    ''' <summary>
    ''' JavaScriptSerializer fills these by property name, so each name must match its JSON key
    ''' exactly. Every field is text, including dates such as overenaDo, which the form shows as a
    ''' short date.
    ''' </summary>
    Public Class GetInsuranceDataFResponse
        Public Property broj As String
        Public Property brojZkNnosilac As String
        Public Property brojZk As String
        Public Property datumOdjave As String
        Public Property datumPonistavanja As String
        Public Property filijala As String
        Public Property ime As String
        Public Property imeNosioca As String
        Public Property ispostava As String
        Public Property jmbg As String
        Public Property jmbgNosioca As String
        Public Property lbo As String
        Public Property lboNosilac As String
        Public Property oo As String
        Public Property poo As String
        Public Property ooCR As String
        Public Property opstina As String
        Public Property overenaDo As String
        Public Property prezime As String
        Public Property prezimeNosioca As String
        Public Property srednjeIme As String
        Public Property srodstvo As String
        Public Property trajno As String
        Public Property ulica As String
        Public Property up As String
        Public Property polisaAktivna As String
    End Class

    ''' <summary>
    ''' Payer data comes from a separate call that takes the same request as the person lookup.
    ''' </summary>
    Public Class GetInsuranceDataFObvResponse
        Public Property drzavaOznaka As String
        Public Property drzavaNaziv As String
        Public Property obveznikPibJmbg As String
        Public Property obveznikNaziv As String
        Public Property obveznikSediste As String
    End Class

    ''' <summary>
    ''' Matched against one insured person by both lbo and jmbg.
    ''' </summary>
    Public Class IzabraniLekarRequest
        Public Property lbo As String
        Public Property jmbg As String
    End Class

    Public Class IzabraniLekarResponse
        ''' <summary>
        ''' Left Nothing when a reply has no doctor list, and the tab then shows an error text.
        ''' </summary>
        Public Property izabraniLekari As List(Of IzabraniLekarResponseElement)
    End Class

    ''' <summary>
    ''' One row of the chosen-doctors list, shown in the list view with vaziOd as a short date.
    ''' </summary>
    Public Class IzabraniLekarResponseElement
        Public Property vaziOd As String
        Public Property prezimeLekara As String
        Public Property imeLekara As String
        Public Property nazivSpecijalnostiLekara As String
        Public Property nazivUstanoveLekara As String
        Public Property idBrojLekara As String
        Public Property sifraSpecijalnostiLekara As String
        Public Property sifraUstanoveLekara As String
    End Class

End Namespace
