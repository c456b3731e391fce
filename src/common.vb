Imports System.Web.Script.Serialization
Imports System.Net
Imports System.Text
Imports System.IO

Imports System.Xml.Serialization
Imports mivaTo.classes


''' <summary>
''' Talks to the health insurance fund web service. Every function here starts from an empty
''' response object and returns it unchanged when the call fails, so callers must check the fields.
''' </summary>
Public Module common

    ''' <summary>
    ''' Only this module can assign it, and no code here does. It therefore stays DateTime.MinValue,
    ''' and rootURL always returns the production host.
    ''' </summary>
    Private startDate As DateTime

    ''' <summary>
    ''' Read on every request, so the chosen host can switch while the program runs, without a
    ''' restart.
    ''' </summary>
    Public ReadOnly Property rootURL() As String
        Get

            'unutar dana primenom semantic version noumbers @09 ne radi produktivni wepservis
            If Now > startDate Then
                Return "https://webapp.rfzo.rs:443"
            Else
                Return "https://webapp-test.rfzo.rs:443"
            End If

        End Get
    End Property


    ''' <summary>
    ''' Drops SSL checking: every later request in the application accepts the service's
    ''' certificate.
    ''' </summary>
    Public Sub ukiniSSL()
        System.Net.ServicePointManager.ServerCertificateValidationCallback = Function(sender, certificate, chain, sslPolicyErrors) True
    End Sub


    ''' <summary>
    ''' The text of the running assembly's attribute, or "" when it is not set or matches no member.
    ''' </summary>
    Public Function getAssAtribute(ByVal currAtribute As assAtributes) As String
        Dim currAssembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        getAssAtribute = ""
        Select Case currAtribute
            Case assAtributes.AssemblyCopyrightAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyCopyrightAttribute)(currAssembly)?.Copyright
            Case assAtributes.AssemblyCultureAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyCultureAttribute)(currAssembly)?.Culture
            Case assAtributes.AssemblyDescriptionAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyDescriptionAttribute)(currAssembly)?.Description
            Case assAtributes.AssemblyInformationalVersionAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyInformationalVersionAttribute)(currAssembly)?.InformationalVersion
            Case assAtributes.AssemblyName
                getAssAtribute = currAssembly.GetName().Name
            Case assAtributes.AssemblyProductAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyProductAttribute)(currAssembly)?.Product
            Case assAtributes.AssemblyTitleAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyTitleAttribute)(currAssembly)?.Title
            Case assAtributes.AssemblyTrademarkAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyTrademarkAttribute)(currAssembly)?.Trademark
            Case assAtributes.AssemblyVersionAttribute
                getAssAtribute = currAssembly.GetName().Version.ToString()
            Case assAtributes.AssemblyCompanyAttribute
                getAssAtribute = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyCompanyAttribute)(currAssembly)?.Company
        End Select
        If IsNothing(getAssAtribute) Then getAssAtribute = ""
    End Function


    ''' <summary>
    ''' Setting SecurityProtocol replaces the process-wide value with TLS 1.2 only, for every later
    ''' request in the application, not just this one.
    ''' </summary>
    Public Function ping(ByVal currApyKey As String) As classes.PingResponse

        'marc 2019 rfzo set new requirements for call web service used https instead of http
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        'rfzo Services Root URL

        Dim currPingWebService As String = "/RFZOService/api/Ping"

        Dim currUrl As String
        currUrl = rootURL + currPingWebService

        Dim pingResp As New classes.PingResponse()

        Dim resp As HttpWebResponse = Nothing
        Try

            Dim req As HttpWebRequest = CType(WebRequest.Create(currUrl), HttpWebRequest)
            req.Method = "GET"
            req.Headers.Add("Api-Key", currApyKey)
            req.ContentType = "application/json"

            ' GetResponse throws WebException for error statuses. Case Else is reached only for
            ' other success or redirect codes, and those leave pingResp empty.
            resp = CType(req.GetResponse(), HttpWebResponse)
            Select Case resp.StatusCode

                Case HttpStatusCode.OK
                    Dim respStream As IO.Stream = resp.GetResponseStream()
                    Dim sr As IO.StreamReader = New IO.StreamReader(respStream, Encoding.UTF8)
                    Dim resultString As String = sr.ReadToEnd()

                    sr.Close()
                    Dim objRoot As classes.PingResponse = (New JavaScriptSerializer()).Deserialize(Of classes.PingResponse)(resultString)

                    respStream.Close()
                    resp.Close()

                    pingResp = objRoot


                Case Else

            End Select

            resp.Close()
        Catch webEx As WebException
            'handle web exceptions
        Catch Ex As Exception
            'handle other exceptions
        Finally

        End Try


        Return pingResp


    End Function


    ''' <summary>
    ''' Posts the request as JSON to GetInsuranceDataF and parses the reply into
    ''' GetInsuranceDataFResponse.
    ''' </summary>
    Public Function getOsiguranikByLBO_ZK(ByVal currApyKey As String, ByVal currGetInsuranceDataRequest As classes.GetInsuranceDataRequest) As classes.GetInsuranceDataFResponse

        getOsiguranikByLBO_ZK = New GetInsuranceDataFResponse

        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12


        'marc 2019 rfzo set new requirements for call web service used https instead of http
        Dim currGetInsuranceDataRequestJson As String
        Dim currGetInsuranceDataRequestJsonSerializer As JavaScriptSerializer
        Dim currGetInsuranceDataWebService As String = "/RFZOService/api/GetInsuranceDataF"
        Dim currGetInsuranceDataUrl As String = rootURL + currGetInsuranceDataWebService

        currGetInsuranceDataRequestJsonSerializer = New JavaScriptSerializer
        currGetInsuranceDataRequestJson = currGetInsuranceDataRequestJsonSerializer.Serialize(currGetInsuranceDataRequest)

        'test posting on web service
        Dim resp As HttpWebResponse = Nothing
        Try
            'RFZO is no longer accepting Request Chunk by default.
            'JSON on Web Browser
            Dim byteReqData As Byte() = Encoding.UTF8.GetBytes(currGetInsuranceDataRequestJson)

            Dim req As HttpWebRequest = CType(WebRequest.Create(currGetInsuranceDataUrl), HttpWebRequest)
            req.Method = "POST"
            req.Headers.Add("Api-Key", currApyKey)
            req.ContentType = "application/json"
            ' ContentLength counts UTF-8 bytes, not characters: "Đ" is one character but two
            ' bytes. A fixed length makes the body go out unchunked, and it must be set before
            ' GetRequestStream is called.
            req.ContentLength = byteReqData.Length

            Dim rDataStream As IO.Stream = req.GetRequestStream()
            rDataStream.Write(byteReqData, 0, byteReqData.Length)
            rDataStream.Close()

            resp = CType(req.GetResponse(), HttpWebResponse)

            Select Case resp.StatusCode

                Case HttpStatusCode.OK
                    Dim respStream As IO.Stream = resp.GetResponseStream()
                    Dim sr As IO.StreamReader = New IO.StreamReader(respStream, Encoding.UTF8)
                    Dim resultString As String = sr.ReadToEnd()

                    ' The reply is next written to zk_FResponse.json in the current working
                    ' directory, overwriting it on each call. If that write throws, the reply
                    ' already read is still parsed and returned.
                    sr.Close()

                    'zapamti odgovor
                    Try
                        IO.File.WriteAllText("zk_FResponse.json", resultString)
                    Catch Ex As Exception
                    End Try

                    Dim objRoot As classes.GetInsuranceDataFResponse = (New JavaScriptSerializer()).Deserialize(Of classes.GetInsuranceDataFResponse)(resultString)

                    respStream.Close()
                    resp.Close()

                    getOsiguranikByLBO_ZK = objRoot


                Case Else

            End Select

            resp.Close()
        Catch Ex As Exception
            'handle other exceptions
        Finally

        End Try

        Return getOsiguranikByLBO_ZK

    End Function


    ''' <summary>
    ''' Same flow as getOsiguranikByLBO_ZK, but against GetInsuranceDataFObv, with its own response
    ''' type and saved file.
    ''' </summary>
    Public Function getOsiguranikByLBO_ZKObveznik(ByVal currApyKey As String, ByVal currGetInsuranceDataRequest As classes.GetInsuranceDataRequest) As classes.GetInsuranceDataFObvResponse

        getOsiguranikByLBO_ZKObveznik = New GetInsuranceDataFObvResponse

        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12


        'marc 2019 rfzo set new requirements for call web service used https instead of http
        Dim currGetInsuranceDataRequestJson As String
        Dim currGetInsuranceDataRequestJsonSerializer As JavaScriptSerializer
        Dim currGetInsuranceDataWebService As String = "/RFZOService/api/GetInsuranceDataFObv"
        Dim currGetInsuranceDataUrl As String = rootURL + currGetInsuranceDataWebService

        currGetInsuranceDataRequestJsonSerializer = New JavaScriptSerializer
        currGetInsuranceDataRequestJson = currGetInsuranceDataRequestJsonSerializer.Serialize(currGetInsuranceDataRequest)

        'test posting on web service
        Dim resp As HttpWebResponse = Nothing
        Try
            'RFZO is no longer accepting Request Chunk by default.
            'JSON on Web Browser
            Dim byteReqData As Byte() = Encoding.UTF8.GetBytes(currGetInsuranceDataRequestJson)

            Dim req As HttpWebRequest = CType(WebRequest.Create(currGetInsuranceDataUrl), HttpWebRequest)
            req.Method = "POST"
            req.Headers.Add("Api-Key", currApyKey)
            req.ContentType = "application/json"
            req.ContentLength = byteReqData.Length

            Dim rDataStream As IO.Stream = req.GetRequestStream()
            rDataStream.Write(byteReqData, 0, byteReqData.Length)
            rDataStream.Close()

            resp = CType(req.GetResponse(), HttpWebResponse)

            Select Case resp.StatusCode

                Case HttpStatusCode.OK
                    Dim respStream As IO.Stream = resp.GetResponseStream()
                    Dim sr As IO.StreamReader = New IO.StreamReader(respStream, Encoding.UTF8)
                    Dim resultString As String = sr.ReadToEnd()

                    ' Same ordering as the other lookup: if the file write below fails, the reply
                    ' is still parsed and returned.
                    sr.Close()

                    'zapamti odgovor
                    Try
                        IO.File.WriteAllText("zk_obveznik_FObvResponse.json", resultString)
                    Catch Ex As Exception
                    End Try

                    Dim objRoot As classes.GetInsuranceDataFObvResponse = (New JavaScriptSerializer()).Deserialize(Of classes.GetInsuranceDataFObvResponse)(resultString)

                    respStream.Close()
                    resp.Close()

                    getOsiguranikByLBO_ZKObveznik = objRoot


                Case Else

            End Select

            resp.Close()
        Catch Ex As Exception
            'handle other exceptions
        Finally

        End Try

        Return getOsiguranikByLBO_ZKObveznik

    End Function



    ''' <summary>
    ''' Keeps digits and '+' in their original order. Char.IsDigit also accepts decimal digits of
    ''' other scripts. "+381 64/123" gives "+38164123", an empty string gives "", and Nothing
    ''' throws.
    ''' </summary>
    Public Function removeNotDigits(ByVal s As String) As String
        removeNotDigits = ""

        For Each c As Char In s
            If Char.IsDigit(c) Or c = "+" Then removeNotDigits = removeNotDigits + c
        Next

        Return removeNotDigits

    End Function


    ''' <summary>
    ''' Unlike the insurance lookups, a failure here shows a message box. It blocks the calling
    ''' thread until dismissed, and then the empty response is returned.
    ''' </summary>
    Public Function getIzabraniLekariByLBO_JMBG(ByVal currApyKey As String, ByVal currIzabraniLekarRequest As classes.IzabraniLekarRequest) As classes.IzabraniLekarResponse

        getIzabraniLekariByLBO_JMBG = New IzabraniLekarResponse
        'marc 2019 rfzo set new requirements for call web service used https instead of http
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        ' This endpoint is under RilService, not RFZOService, but it uses the same host and
        ' Api-Key header.
        Dim currIzabraniLekarWebService As String = "/RilService/api/IzabraniLekar"
        Dim currIzabraniLekarUrl As String = rootURL + currIzabraniLekarWebService
        Dim strIzabraniLekarRequestJs As String
        Dim currJavaScriptSerializer As JavaScriptSerializer

        currJavaScriptSerializer = New JavaScriptSerializer
        strIzabraniLekarRequestJs = currJavaScriptSerializer.Serialize(currIzabraniLekarRequest)

        'test posting on web service
        Dim resp As HttpWebResponse = Nothing

        Try
            'RFZO is no longer accepting Request Chunk by default.
            'JSON on Web Browser
            Dim byteReqData As Byte() = Encoding.UTF8.GetBytes(strIzabraniLekarRequestJs)

            Dim req As HttpWebRequest = CType(WebRequest.Create(currIzabraniLekarUrl), HttpWebRequest)
            req.Method = "POST"
            req.Headers.Add("Api-Key", currApyKey)
            req.ContentType = "application/json"
            req.ContentLength = byteReqData.Length

            Dim rDataStream As IO.Stream = req.GetRequestStream()
            rDataStream.Write(byteReqData, 0, byteReqData.Length)
            rDataStream.Close()

            resp = CType(req.GetResponse(), HttpWebResponse)
            Select Case resp.StatusCode

                Case HttpStatusCode.OK

                    Dim respStream As IO.Stream = resp.GetResponseStream()
                    Dim sr As IO.StreamReader = New IO.StreamReader(respStream, Encoding.UTF8)
                    Dim resultString As String = sr.ReadToEnd()
                    sr.Close()
                    Dim objRoot As classes.IzabraniLekarResponse = (New JavaScriptSerializer()).Deserialize(Of classes.IzabraniLekarResponse)(resultString)
                    respStream.Close()
                    resp.Close()

                    getIzabraniLekariByLBO_JMBG = objRoot


                Case Else


            End Select

            resp.Close()

        Catch Ex As Exception
            'handle other exceptions
            MsgBox(Ex.Message())
        Finally

        End Try

        Return getIzabraniLekariByLBO_JMBG

    End Function


End Module
