Namespace TimeService

    'Client of the time web service: each method is one SOAP 1.1 request.
    <WebServiceBinding(Name:="ServerTimeSoap", [Namespace]:="http://tempuri.org/")> _
    Public Class ServerTime
        Inherits SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' Every call goes to this fixed address on port 8080, so a caller that needs another
            ' server must set Url after construction and before the first call.
            Me.Url = "http://localhost:8080/TimeService/ServerTime.asmx"
        End Sub

        ''' <summary>
        ''' The attribute supplies the SOAPAction header and the document-style body for the
        ''' request, so its text after the namespace must match the operation name the service
        ''' exposes.
        ''' </summary>
        <SoapDocumentMethod("http://tempuri.org/GetUTC")> _
        Public Function GetUTC() As String
            ' Invoke finds this method's signature by name, sends an empty parameter list and
            ' returns the reply's output values as an array; element 0 is the single result. A
            ' SOAP fault or a network failure surfaces as an exception here, not as a return
            ' value.
            Return Me.Invoke("GetUTC", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetLocal")> _
        Public Function GetLocal() As String
            Return Me.Invoke("GetLocal", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetUTCSerial")> _
        Public Function GetUTCSerial() As Double
            ' The declared return type tells Invoke how to read the reply element, so a reply
            ' whose text is not a number fails rather than passing through as text.
            Return Me.Invoke("GetUTCSerial", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetLocalSerial")> _
        Public Function GetLocalSerial() As Double
            Return Me.Invoke("GetLocalSerial", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetUTCInt")> _
        Public Function GetUTCInt() As Long
            Return Me.Invoke("GetUTCInt", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetLocalInt")> _
        Public Function GetLocalInt() As Long
            Return Me.Invoke("GetLocalInt", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetUTCDts")> _
        Public Function GetUTCDts() As String
            Return Me.Invoke("GetUTCDts", New Object() {})(0)
        End Function

        <SoapDocumentMethod("http://tempuri.org/GetLocalDts")> _
        Public Function GetLocalDts() As String
            Return Me.Invoke("GetLocalDts", New Object() {})(0)
        End Function

    End Class

End Namespace
