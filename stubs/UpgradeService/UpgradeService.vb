' Stand-in for the upgrade web service that PBDotCom asks, whose own host does not exist here.
' A SOAP 1.1 document/literal service on localhost only, at /upgrade/UpgradeCheck.asmx, that answers
' GetCurrentVersion and GetUpdateMessage with the version and the message it was started with:
'     UpgradeService.exe port version message
Imports System.Net
Imports System.Xml.Linq

Module UpgradeService

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Upgrade As XNamespace = "http://upgrade-service.example/upgrade/"

    Sub Main(ByVal args() As String)
        Dim answers As New Dictionary(Of String, String) From {{"GetCurrentVersion", args(1)}, {"GetUpdateMessage", args(2)}}
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & args(0) & "/upgrade/")
        listener.Start()
        Console.WriteLine("Listening on http://localhost:" & args(0) & "/upgrade/UpgradeCheck.asmx")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim operation As String = ("" & context.Request.Headers("SOAPAction")).Trim(""""c).Replace(Upgrade.NamespaceName, "")
            Dim body As XElement
            If context.Request.Url.AbsolutePath = "/upgrade/UpgradeCheck.asmx" AndAlso answers.ContainsKey(operation) Then
                body = New XElement(Upgrade + (operation & "Response"), New XElement(Upgrade + (operation & "Result"), answers(operation)))
            Else
                context.Response.StatusCode = 500
                body = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", "No such operation here: " & operation))
            End If
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", body))
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

End Module
