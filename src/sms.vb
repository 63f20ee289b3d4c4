''' <summary>
''' Sends one text message through the panel that My.Settings.sms_panel names ("2" the second
''' service, WebReference; anything else the first, fara.api) and returns the service's answer
''' as the status text that send_sms writes into the row. Errors go to the caller.
''' </summary>
Module sms
    Public Function sms_send(ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal username As String, ByVal password As String) As String
        If My.Settings.sms_panel = "2" Then
            Dim s As New WebReference.Send
            Return s.SendSimpleSMS2(username, password, [to], from, text, False)
        End If
        Dim f As New fara.api.Send
        Return f.SendSimpleSMS2(username, password, [to], from, text, False)
    End Function
End Module
