' Stand-in for the health insurance fund's (RFZO) web service, for runs and tests on this machine.
' Serves over HTTPS on port 443 the calls that the program makes, answering from the data file
' named on the command line: its API keys and its insured persons, with their payers and chosen doctors.
Imports System.Net
Imports System.Web.Script.Serialization

Module Program

    Private ReadOnly json As New JavaScriptSerializer
    Private data As Dictionary(Of String, Object)

    Sub Main(ByVal args As String())
        data = json.DeserializeObject(IO.File.ReadAllText(args(0)))
        Dim listener As New HttpListener
        listener.Prefixes.Add("https://*:443/")
        listener.Start()
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                answer(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Private Sub answer(ByVal ctx As HttpListenerContext)
        If Array.IndexOf(data("apiKeys"), ctx.Request.Headers("Api-Key")) < 0 Then
            ctx.Response.StatusCode = 401
            Return
        End If
        Dim body As Dictionary(Of String, Object) = Nothing
        If ctx.Request.HasEntityBody Then body = json.DeserializeObject(New IO.StreamReader(ctx.Request.InputStream).ReadToEnd())

        Dim reply As Object = Nothing
        Select Case ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath
            Case "GET /RFZOService/api/Ping"
                reply = New Dictionary(Of String, Object) From {{"status", True}}
            Case "POST /RFZOService/api/GetInsuranceDataF"
                reply = findInsured(body, "zk", "brojZk")?("osiguranik")
            Case "POST /RFZOService/api/GetInsuranceDataFObv"
                reply = findInsured(body, "zk", "brojZk")?("obveznik")
            Case "POST /RilService/api/IzabraniLekar"
                Dim person As Dictionary(Of String, Object) = findInsured(body, "jmbg", "jmbg")
                If person IsNot Nothing Then reply = New Dictionary(Of String, Object) From {{"izabraniLekari", person("izabraniLekari")}}
        End Select

        If reply Is Nothing Then
            ctx.Response.StatusCode = 404
            Return
        End If
        Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(json.Serialize(reply))
        ctx.Response.ContentType = "application/json; charset=utf-8"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    ''' <summary>
    ''' The person whose insured data match the request's lbo and its other given field, or Nothing.
    ''' </summary>
    Private Function findInsured(ByVal body As Dictionary(Of String, Object), ByVal requestField As String, ByVal dataField As String) As Dictionary(Of String, Object)
        If body Is Nothing Then Return Nothing
        For Each person As Dictionary(Of String, Object) In data("osiguranici")
            Dim osiguranik As Dictionary(Of String, Object) = person("osiguranik")
            If Equals(body("lbo"), osiguranik("lbo")) AndAlso Equals(body(requestField), osiguranik(dataField)) Then Return person
        Next
        Return Nothing
    End Function

End Module
