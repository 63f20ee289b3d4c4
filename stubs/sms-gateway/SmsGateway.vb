' Stand-in for the SMS panels' SOAP web service (the two addresses of My.Settings
' mojtame_fara_api_Send and mojtame_WebReference_Send), which can't be had here.
' It serves, on 127.0.0.1, the two operations the program calls, for one account:
'   GetCredit(username, password)                              -> Double
'   SendSimpleSMS2(username, password, to, from, text, isflash) -> String
' as SOAP 1.1 POSTs in namespace http://tempuri.org/ on any path, so both URL settings can point
' at it (e.g. http://127.0.0.1:PORT/post/send.asmx and http://127.0.0.1:PORT/webservice/send.php).
' Answers, in the codes send_sms itself reads:
'   wrong username or password: GetCredit 0, SendSimpleSMS2 "0" (the refusal);
'   no credit left:             SendSimpleSMS2 "2";
'   accepted:                   SendSimpleSMS2 "1"; the credit drops by one and the message is
'                               appended to the outbox as one UTF-8 line: to TAB from TAB text,
'                               with each line break of the text written as \n;
'   right account:              GetCredit the credit left.
' Start: mono sms-gateway.exe PORT USER PASSWORD CREDIT OUTBOX-FILE   (stop it with Ctrl+C)
Imports System.IO
Imports System.Net
Imports System.Text

Module SmsGateway
    ReadOnly soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly tns As XNamespace = "http://tempuri.org/"
    Dim user, pass, outbox As String
    Dim credit As Integer

    Sub Main(ByVal args() As String)
        If args.Length <> 5 Then
            Console.Error.WriteLine("usage: mono sms-gateway.exe PORT USER PASSWORD CREDIT OUTBOX-FILE")
            Environment.Exit(2)
        End If
        user = args(1)
        pass = args(2)
        credit = Integer.Parse(args(3))
        outbox = args(4)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("sms-gateway listening on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                answer(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    Private Sub answer(ByVal ctx As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As XElement
        Try
            Dim doc As XDocument
            Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                doc = XDocument.Load(r)
            End Using
            Dim op As XElement = doc.Root.Element(soap + "Body").Elements().First()
            Dim arg = Function(name As String) CStr(op.Element(tns + name))
            Dim ok As Boolean = arg("username") = user And arg("password") = pass
            Dim result As String
            Select Case op.Name.LocalName
                Case "GetCredit"
                    result = If(ok, credit.ToString, "0")
                Case "SendSimpleSMS2"
                    If Not ok Then
                        result = "0"
                    ElseIf credit < 1 Then
                        result = "2"
                    Else
                        credit -= 1
                        Dim text As String = arg("text").Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbLf, "\n")
                        File.AppendAllText(outbox, arg("to") & vbTab & arg("from") & vbTab & text & vbLf, New UTF8Encoding(False))
                        result = "1"
                    End If
                Case Else
                    Throw New Exception("unknown operation " & op.Name.LocalName)
            End Select
            Console.WriteLine(op.Name.LocalName & " -> " & result)
            reply = New XElement(tns + (op.Name.LocalName & "Response"), New XElement(tns + (op.Name.LocalName & "Result"), result))
        Catch ex As Exception
            status = 500
            reply = New XElement(soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
        End Try
        Dim env As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", soap.NamespaceName), New XElement(soap + "Body", reply)))
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(env.Declaration.ToString & env.ToString(SaveOptions.DisableFormatting))
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub
End Module
