' Stand-in for the time web service (ServerTime.asmx), which can't be had here: answers the
' client's SOAP 1.1 requests on http://localhost:8080/TimeService/ from this machine's clock.
Module Server

    Sub Main()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:8080/TimeService/")
        listener.Start()
        Console.WriteLine("Time service stand-in at http://localhost:8080/TimeService/ServerTime.asmx")
        Do
            Dim context = listener.GetContext()
            Dim method = If(context.Request.Headers("SOAPAction"), "").Trim(""""c).Replace("http://tempuri.org/", "")
            Dim value = Answer(method)
            Dim body As String
            ' Any GET gets a 404 here, even with ?WSDL, while an ASP.NET .asmx service answers a
            ' GET with its help page, or with its service description when ?WSDL is asked for.
            If context.Request.HttpMethod <> "POST" OrElse Not context.Request.Url.AbsolutePath.EndsWith("/ServerTime.asmx") Then
                context.Response.StatusCode = 404
                body = ""
            ElseIf value Is Nothing Then
                context.Response.StatusCode = 500
                body = Envelope("<soap:Fault><faultcode>soap:Client</faultcode><faultstring>Unknown SOAPAction: " & _
                    Security.SecurityElement.Escape(method) & "</faultstring></soap:Fault>")
            Else
                body = Envelope("<" & method & "Response xmlns=""http://tempuri.org/""><" & method & "Result>" & value & _
                    "</" & method & "Result></" & method & "Response>")
            End If
            Dim bytes = Encoding.UTF8.GetBytes(body)
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    ' The value of one of the eight methods, read from the clock now; Nothing for any other name.
    Function Answer(ByVal method As String) As String
        Dim utc = DateTime.UtcNow, local = utc.ToLocalTime()
        Select Case method
            Case "GetUTC" : Return utc.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case "GetLocal" : Return local.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case "GetUTCSerial" : Return XmlConvert.ToString(utc.ToOADate())
            Case "GetLocalSerial" : Return XmlConvert.ToString(local.ToOADate())
            Case "GetUTCInt" : Return ((utc - #1/1/1970#).Ticks \ TimeSpan.TicksPerSecond).ToString()
            Case "GetLocalInt" : Return ((local - #1/1/1970#).Ticks \ TimeSpan.TicksPerSecond).ToString()
            Case "GetUTCDts" : Return utc.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture)
            Case "GetLocalDts" : Return local.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture)
        End Select
        Return Nothing
    End Function

    Function Envelope(ByVal content As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"">" & _
            "<soap:Body>" & content & "</soap:Body></soap:Envelope>"
    End Function

End Module
