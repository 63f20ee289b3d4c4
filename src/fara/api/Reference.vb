Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace fara.api
    
    ''' <summary>
    ''' SOAP client for the service's SendSoap binding. Each operation has a blocking method and two
    ''' Async overloads that report through a matching Completed event. Username and password travel
    ''' as ordinary parameters on each call that takes them. XmlInclude lets the serializer handle
    ''' BaseBL instances in messages. DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SendSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseBL))>  _
    Public Class Send
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation. Each stays Nothing until that operation's first
        ''' asynchronous call.
        ''' </summary>
        Private SendSimpleSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for SendSimpleSMS2Async, which points at
        ''' OnSendSimpleSMS2OperationCompleted. The blocking SendSimpleSMS2 never reads this field,
        ''' so it stays Nothing in code that only makes blocking calls.
        ''' </summary>
        Private SendSimpleSMS2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SendSmsAsync. The handler it points to passes the whole results
        ''' array on, so the server's recId and status reach SendSmsCompleted along with the Integer
        ''' return value.
        ''' </summary>
        Private SendSmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendWithDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSmsPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetCredit callback. Like every callback field here it belongs to one instance, so
        ''' two Send objects never share completion routing or events.
        ''' </summary>
        Private GetCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDeliveryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDelivery2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetMultiDelivery callback. The completion it routes carries a byte array as its
        ''' Result.
        ''' </summary>
        Private GetMultiDeliveryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMultiDelivery2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDeliveriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDeliveries2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDeliveries3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInboxCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Keeps the operation's lower-case spelling, matching getMessagesAsync,
        ''' OngetMessagesOperationCompleted and the getMessagesCompleted event.
        ''' </summary>
        Private getMessagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendByBaseNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendByBaseNumber2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The last of the callback fields, used only by SendByBaseNumber3Async. That operation
        ''' sends four request values, the fewest of the three SendByBaseNumber forms.
        ''' </summary>
        Private SendByBaseNumber3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's localhost default is in force. Once true, Url changes
        ''' never touch UseDefaultCredentials again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from settings and sets the starting credential behaviour. When it
        ''' returns, useDefaultCredentialsSetExplicitly is false only if the starting address is
        ''' localhost on a port of 1024 or above.
        ''' </summary>
        Public Sub New()
            ' This runs before anything else in the constructor, so the base object's state exists
            ' by the time the shadowed Url setter reads MyBase.Url.
            MyBase.New
            ' The endpoint address is read from the application settings whenever an instance is
            ' created. It is assigned through the shadowed Url setter.
            Me.Url = My.MySettings.Default.mojtame_fara_api_Send
            ' If the settings hold a relative or malformed address, this check throws from the
            ' constructor.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' For a localhost endpoint on a port of 1024 or higher, the current Windows
                ' identity is sent by default.
                Me.UseDefaultCredentials = true
                ' This must come after the line above. Assigning through the shadowed
                ' UseDefaultCredentials setter also marks the choice as explicit, and this resets
                ' that mark. Without the reset, a later move to a non-local Url could no longer
                ' switch default credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other starting address counts as an explicit choice, so later Url changes
                ' leave UseDefaultCredentials as it is.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This is declared Shadows, not Overrides. The credential adjustment runs only when the
        ''' instance is used through a variable typed as Send. Through a SoapHttpClientProtocol
        ''' reference the base property is set directly and the adjustment is skipped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base, so the value is the same whether the caller holds
                ' a Send or a SoapHttpClientProtocol reference.
                Return MyBase.Url
            End Get
            Set
                ' The old address is read from MyBase.Url before the assignment below replaces it,
                ' so these two steps must stay in this order. Default credentials are dropped only
                ' when leaving a localhost address for which the constructor enabled them, and
                ' never when the caller set UseDefaultCredentials. AndAlso stops at the first
                ' false test, so the new value is parsed as a URI only in that one case. A
                ' malformed new value then throws before MyBase.Url changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This clears the default set for the local address, so the current Windows
                    ' identity is not offered to the new endpoint.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Invoke and InvokeAsync take the address from the base, so every call started
                ' after this line goes to the new endpoint, including calls made through a
                ' base-class reference.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is also Shadows. Setting it through this class records the choice as explicit, so
        ''' Url changes stop adjusting it. Setting it through a base-class reference records
        ''' nothing.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns only the base value. Whether the value was chosen explicitly is tracked
                ' in the private flag and cannot be read from outside the class.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even of the value already in place, counts as an explicit choice
                ' from here on.
                MyBase.UseDefaultCredentials = value
                ' The flag is set after the base assignment, so it turns true only once that
                ' assignment has gone through. The only code in this class that sets it back to
                ' false is the constructor's localhost branch.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events fire only for calls started through the matching Async method. Blocking
        ''' calls never raise them.
        ''' </summary>
        Public Event SendSimpleSMSCompleted As SendSimpleSMSCompletedEventHandler
        
        ''' <summary>
        ''' A handler reads e.Result as one String, the reply for a single recipient.
        ''' </summary>
        Public Event SendSimpleSMS2Completed As SendSimpleSMS2CompletedEventHandler
        
        ''' <summary>
        ''' The arguments carry three values: e.Result as an Integer, plus e.recId and e.status
        ''' taken from the response's output parameters.
        ''' </summary>
        Public Event SendSmsCompleted As SendSmsCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the single String returned by the domain send.
        ''' </summary>
        Public Event SendWithDomainCompleted As SendWithDomainCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the Double price computed by the service for the counts and text that were
        ''' sent.
        ''' </summary>
        Public Event GetSmsPriceCompleted As GetSmsPriceCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the Double balance for the given username.
        ''' </summary>
        Public Event GetCreditCompleted As GetCreditCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is an Integer for the Long id that was sent.
        ''' </summary>
        Public Event GetDeliveryCompleted As GetDeliveryCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is an Integer, the same shape as GetDeliveryCompleted but for a String id.
        ''' </summary>
        Public Event GetDelivery2Completed As GetDelivery2CompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the raw byte array decoded from the base64 reply.
        ''' </summary>
        Public Event GetMultiDeliveryCompleted As GetMultiDeliveryCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is a String array, the text-shaped counterpart of GetMultiDeliveryCompleted.
        ''' </summary>
        Public Event GetMultiDelivery2Completed As GetMultiDelivery2CompletedEventHandler
        
        ''' <summary>
        ''' e.Result is an Integer array answering the Long ids that were sent.
        ''' </summary>
        Public Event GetDeliveriesCompleted As GetDeliveriesCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is a single Integer.
        ''' </summary>
        Public Event GetDeliveries2Completed As GetDeliveries2CompletedEventHandler
        
        ''' <summary>
        ''' e.Result is an Integer array answering the String ids that were sent.
        ''' </summary>
        Public Event GetDeliveries3Completed As GetDeliveries3CompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the Integer inbox count.
        ''' </summary>
        Public Event GetInboxCountCompleted As GetInboxCountCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is a MessagesBL array, and a handler should allow for Nothing or an empty
        ''' array.
        ''' </summary>
        Public Event getMessagesCompleted As getMessagesCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the String reply for the array-text form.
        ''' </summary>
        Public Event SendByBaseNumberCompleted As SendByBaseNumberCompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the String reply for the single-text form that includes bodyId.
        ''' </summary>
        Public Event SendByBaseNumber2Completed As SendByBaseNumber2CompletedEventHandler
        
        ''' <summary>
        ''' e.Result is the String reply for the form without bodyId.
        ''' </summary>
        Public Event SendByBaseNumber3Completed As SendByBaseNumber3CompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and namespaces must match the service description. With wrapped literal
        ''' style, each parameter name becomes an XML element name. Renaming a parameter, for
        ''' example [to] or from, therefore changes the request the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSimpleSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSimpleSMS(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As String()
            ' Invoke looks the operation up by the name of the calling method in this class, so
            ' the string must equal the method name. The argument array must follow the parameter
            ' order. A SOAP fault surfaces as a SoapException and a transport failure as a
            ' WebException, and neither is caught here.
            Dim results() As Object = Me.Invoke("SendSimpleSMS", New Object() {username, password, [to], from, text, isflash})
            ' results(0) holds the return value. The cast throws if the response maps to a
            ' different type.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' This shorthand starts the call with no userState. The Completed event then reports
        ''' UserState as Nothing, so a handler cannot tell apart concurrent calls started this way.
        ''' </summary>
        Public Overloads Sub SendSimpleSMSAsync(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean)
            ' Delegates to the full overload, so the callback setup and the argument packing live
            ' in one place.
            Me.SendSimpleSMSAsync(username, password, [to], from, text, isflash, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The outcome, including any error, is delivered only through
        ''' SendSimpleSMSCompleted, so a caller with no handler never sees it. The userState comes
        ''' back in the event arguments, and CancelAsync uses it to pick the call, so give
        ''' concurrent calls distinct states.
        ''' </summary>
        Public Overloads Sub SendSimpleSMSAsync(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal userState As Object)
            If (Me.SendSimpleSMSOperationCompleted Is Nothing) Then
                ' The callback delegate is built on the first asynchronous call and reused by
                ' every later call of this operation.
                Me.SendSimpleSMSOperationCompleted = AddressOf Me.OnSendSimpleSMSOperationCompleted
            End If
            ' Keep the same argument order as the blocking call, because both go to the same
            ' operation.
            Me.InvokeAsync("SendSimpleSMS", New Object() {username, password, [to], from, text, isflash}, Me.SendSimpleSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous invocation ends, whether it succeeded, failed or was
        ''' cancelled. The argument arrives as Object because SendOrPostCallback takes Object, and
        ''' it holds an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSendSimpleSMSOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. In that case the
            ' result and any Error are silently discarded.
            If (Not (Me.SendSimpleSMSCompletedEvent) Is Nothing) Then
                ' The arguments carry Error and Cancelled alongside Results. A handler should
                ' check both before reading the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is raised through the synchronization context captured when InvokeAsync
                ' started. In Windows Forms that is the UI thread if the call began there, so
                ' handlers may touch controls only in that case.
                RaiseEvent SendSimpleSMSCompleted(Me, New SendSimpleSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-recipient form. Here [to] is one string and one string comes back, unlike the
        ''' array form above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSimpleSMS2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSimpleSMS2(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As String
            ' The message has the same shape as SendSimpleSMS, except that [to] is serialized as
            ' one element rather than an array.
            Dim results() As Object = Me.Invoke("SendSimpleSMS2", New Object() {username, password, [to], from, text, isflash})
            ' Converting Object to String uses the Visual Basic runtime conversion. Nothing comes
            ' back as Nothing, and a boxed number would be turned into text rather than rejected.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub SendSimpleSMS2Async(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean)
            Me.SendSimpleSMS2Async(username, password, [to], from, text, isflash, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the SendSimpleSMS2 callback on first use, then queues the request. The method
        ''' returns before any reply arrives.
        ''' </summary>
        Public Overloads Sub SendSimpleSMS2Async(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal userState As Object)
            If (Me.SendSimpleSMS2OperationCompleted Is Nothing) Then
                Me.SendSimpleSMS2OperationCompleted = AddressOf Me.OnSendSimpleSMS2OperationCompleted
            End If
            ' The argument order must match the blocking SendSimpleSMS2, because both feed the
            ' same operation and message layout.
            Me.InvokeAsync("SendSimpleSMS2", New Object() {username, password, [to], from, text, isflash}, Me.SendSimpleSMS2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no handler is attached to SendSimpleSMS2Completed.
        ''' </summary>
        Private Sub OnSendSimpleSMS2OperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps handlers in the implicit SendSimpleSMS2CompletedEvent field. It
            ' is Nothing until a handler is added with AddHandler or Handles.
            If (Not (Me.SendSimpleSMS2CompletedEvent) Is Nothing) Then
                ' The cast exposes Results, Error, Cancelled and UserState, and all four are
                ' handed to the typed arguments below.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply stays inside SendSimpleSMS2CompletedEventArgs until the handler reads
                ' e.Result, and that read is where any failure is finally thrown.
                RaiseEvent SendSimpleSMS2Completed(Me, New SendSimpleSMS2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two ByRef arrays are sent in the request and also filled from the response. The
        ''' status bytes travel as base64 text in the XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSms(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByRef recId() As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef status() As Byte) As Integer
            ' recId and status are read from the caller's variables at this moment and included in
            ' the request. Whatever the caller holds is sent before it is replaced by the reply.
            Dim results() As Object = Me.Invoke("SendSms", New Object() {username, password, [to], from, text, isflash, udh, recId, status})
            ' Output values follow the return value in the response array: index 1 is recId and
            ' index 2 is status. The caller's variables receive new arrays rather than being
            ' filled in place.
            recId = CType(results(1),Long())
            ' This is assigned after recId. If this cast or the one below throws, recId has
            ' already changed while status or the return value has not.
            status = CType(results(2),Byte())
            ' The Integer conversion runs last, after both ByRef variables have been updated.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' These overloads take recId and status ByVal, so the caller's variables are never
        ''' updated. The server's values arrive only through SendSmsCompleted.
        ''' </summary>
        Public Overloads Sub SendSmsAsync(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByVal recId() As Long, ByVal status() As Byte)
            ' Sends the same request as the blocking SendSms, with userState Nothing.
            Me.SendSmsAsync(username, password, [to], from, text, isflash, udh, recId, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' recId and status go into the request as given and are never written back to the caller.
        ''' </summary>
        Public Overloads Sub SendSmsAsync(ByVal username As String, ByVal password As String, ByVal [to] As String(), ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByVal recId() As Long, ByVal status() As Byte, ByVal userState As Object)
            If (Me.SendSmsOperationCompleted Is Nothing) Then
                Me.SendSmsOperationCompleted = AddressOf Me.OnSendSmsOperationCompleted
            End If
            ' The reply's output values surface to the handler as e.recId and e.status, read from
            ' the same results array as e.Result.
            Me.InvokeAsync("SendSms", New Object() {username, password, [to], from, text, isflash, udh, recId, status}, Me.SendSmsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When SendSmsCompleted has no subscriber, the returned recId and status arrays are
        ''' dropped along with the count.
        ''' </summary>
        Private Sub OnSendSmsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, so the recId and status accessors can
                ' index past the return value.
                RaiseEvent SendSmsCompleted(Me, New SendSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' domainName is sent along with the usual single-recipient fields, and a single string
        ''' comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendWithDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendWithDomain(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal domainName As String) As String
            ' domainName is the last element, after isflash, and must stay in the same position as
            ' in the parameter list.
            Dim results() As Object = Me.Invoke("SendWithDomain", New Object() {username, password, [to], from, text, isflash, domainName})
            ' A Nothing reply passes through the String conversion as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts SendWithDomain with userState Nothing.
        ''' </summary>
        Public Overloads Sub SendWithDomainAsync(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal domainName As String)
            Me.SendWithDomainAsync(username, password, [to], from, text, isflash, domainName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other operations: build the callback once, queue the
        ''' request and report through SendWithDomainCompleted.
        ''' </summary>
        Public Overloads Sub SendWithDomainAsync(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal domainName As String, ByVal userState As Object)
            If (Me.SendWithDomainOperationCompleted Is Nothing) Then
                Me.SendWithDomainOperationCompleted = AddressOf Me.OnSendWithDomainOperationCompleted
            End If
            ' domainName follows isflash here too, matching the blocking call.
            Me.InvokeAsync("SendWithDomain", New Object() {username, password, [to], from, text, isflash, domainName}, Me.SendWithDomainOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendWithDomainCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnSendWithDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendWithDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments hold the results array until e.Result is read.
                RaiseEvent SendWithDomainCompleted(Me, New SendWithDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two counts and the text are passed as given. No range or emptiness check happens on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSmsPrice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSmsPrice(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String) As Double
            ' The two Integer counts are boxed into the argument array and sent as numbers. Zero
            ' or a negative value goes out unchanged.
            Dim results() As Object = Me.Invoke("GetSmsPrice", New Object() {username, password, irancellCount, mtnCount, from, text})
            ' Converting Object to Double uses the Visual Basic runtime conversion, so a boxed
            ' Integer or Decimal would also be accepted, and a Nothing slot would give 0.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Starts GetSmsPrice with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetSmsPriceAsync(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String)
            Me.GetSmsPriceAsync(username, password, irancellCount, mtnCount, from, text, Nothing)
        End Sub
        
        ''' <summary>
        ''' The counts are boxed here exactly as in the blocking call.
        ''' </summary>
        Public Overloads Sub GetSmsPriceAsync(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String, ByVal userState As Object)
            If (Me.GetSmsPriceOperationCompleted Is Nothing) Then
                Me.GetSmsPriceOperationCompleted = AddressOf Me.OnGetSmsPriceOperationCompleted
            End If
            ' The Double price later reaches the handler through
            ' GetSmsPriceCompletedEventArgs.Result.
            Me.InvokeAsync("GetSmsPrice", New Object() {username, password, irancellCount, mtnCount, from, text}, Me.GetSmsPriceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSmsPriceCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetSmsPriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSmsPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error, cancel flag and state are wrapped for the handler.
                RaiseEvent GetSmsPriceCompleted(Me, New GetSmsPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the credentials are sent, and the balance arrives as a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCredit(ByVal username As String, ByVal password As String) As Double
            ' Sends a two-element request, and the Double below is the only value read back.
            Dim results() As Object = Me.Invoke("GetCredit", New Object() {username, password})
            ' The same Double conversion as GetSmsPrice, so a Nothing slot would read as 0.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Starts GetCredit with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetCreditAsync(ByVal username As String, ByVal password As String)
            Me.GetCreditAsync(username, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the two credential strings are packed into the request.
        ''' </summary>
        Public Overloads Sub GetCreditAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.GetCreditOperationCompleted Is Nothing) Then
                Me.GetCreditOperationCompleted = AddressOf Me.OnGetCreditOperationCompleted
            End If
            ' The balance arrives later through GetCreditCompleted.
            Me.InvokeAsync("GetCredit", New Object() {username, password}, Me.GetCreditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCreditCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the Double through e.Result once Error and Cancelled are clear.
                RaiseEvent GetCreditCompleted(Me, New GetCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the sending and inbox operations, this lookup by a single id sends no username or
        ''' password. The same holds for GetDelivery2, GetMultiDelivery, GetMultiDelivery2 and
        ''' GetDeliveries2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDelivery(ByVal recId As Long) As Integer
            ' recId travels as a Long element here, whereas GetDelivery2 sends it as text.
            Dim results() As Object = Me.Invoke("GetDelivery", New Object() {recId})
            ' Only results(0) is read, because this operation has no output parameters.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts GetDelivery with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetDeliveryAsync(ByVal recId As Long)
            Me.GetDeliveryAsync(recId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Long id is boxed into a one-element array.
        ''' </summary>
        Public Overloads Sub GetDeliveryAsync(ByVal recId As Long, ByVal userState As Object)
            If (Me.GetDeliveryOperationCompleted Is Nothing) Then
                Me.GetDeliveryOperationCompleted = AddressOf Me.OnGetDeliveryOperationCompleted
            End If
            ' The Integer reply later reaches GetDeliveryCompleted.
            Me.InvokeAsync("GetDelivery", New Object() {recId}, Me.GetDeliveryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDeliveryCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetDeliveryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the invocation outcome for the handler.
                RaiseEvent GetDeliveryCompleted(Me, New GetDeliveryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same lookup as GetDelivery, but the id is a String instead of a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDelivery2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDelivery2(ByVal recId As String) As Integer
            ' The String id is passed unchanged, and nothing here checks that it is numeric.
            Dim results() As Object = Me.Invoke("GetDelivery2", New Object() {recId})
            ' This uses the same Integer conversion as GetDelivery.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts GetDelivery2 with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetDelivery2Async(ByVal recId As String)
            Me.GetDelivery2Async(recId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the GetDelivery2 callback on first use, then queues the one-string request.
        ''' </summary>
        Public Overloads Sub GetDelivery2Async(ByVal recId As String, ByVal userState As Object)
            If (Me.GetDelivery2OperationCompleted Is Nothing) Then
                Me.GetDelivery2OperationCompleted = AddressOf Me.OnGetDelivery2OperationCompleted
            End If
            Me.InvokeAsync("GetDelivery2", New Object() {recId}, Me.GetDelivery2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDelivery2Completed only when subscribed.
        ''' </summary>
        Private Sub OnGetDelivery2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDelivery2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer is read later through e.Result.
                RaiseEvent GetDelivery2Completed(Me, New GetDelivery2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a byte array carried as base64 text. Its layout is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMultiDelivery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMultiDelivery(ByVal recId As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The request is the same single string id as GetDelivery2, but the serializer decodes
            ' the reply element from base64 into bytes.
            Dim results() As Object = Me.Invoke("GetMultiDelivery", New Object() {recId})
            ' The array cast throws InvalidCastException if the slot holds anything other than a
            ' byte array or Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts GetMultiDelivery with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetMultiDeliveryAsync(ByVal recId As String)
            Me.GetMultiDeliveryAsync(recId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the one-string request.
        ''' </summary>
        Public Overloads Sub GetMultiDeliveryAsync(ByVal recId As String, ByVal userState As Object)
            If (Me.GetMultiDeliveryOperationCompleted Is Nothing) Then
                Me.GetMultiDeliveryOperationCompleted = AddressOf Me.OnGetMultiDeliveryOperationCompleted
            End If
            Me.InvokeAsync("GetMultiDelivery", New Object() {recId}, Me.GetMultiDeliveryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMultiDeliveryCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetMultiDeliveryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMultiDeliveryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The bytes reach the handler as e.Result.
                RaiseEvent GetMultiDeliveryCompleted(Me, New GetMultiDeliveryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request as GetMultiDelivery, but the reply is a string array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMultiDelivery2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMultiDelivery2(ByVal recId As String) As String()
            ' The request is identical to GetMultiDelivery's, and only the expected reply type
            ' differs.
            Dim results() As Object = Me.Invoke("GetMultiDelivery2", New Object() {recId})
            ' Casts to a String array. Nothing passes through, and any other type throws.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Starts GetMultiDelivery2 with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetMultiDelivery2Async(ByVal recId As String)
            Me.GetMultiDelivery2Async(recId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the request.
        ''' </summary>
        Public Overloads Sub GetMultiDelivery2Async(ByVal recId As String, ByVal userState As Object)
            If (Me.GetMultiDelivery2OperationCompleted Is Nothing) Then
                Me.GetMultiDelivery2OperationCompleted = AddressOf Me.OnGetMultiDelivery2OperationCompleted
            End If
            Me.InvokeAsync("GetMultiDelivery2", New Object() {recId}, Me.GetMultiDelivery2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMultiDelivery2Completed only when subscribed.
        ''' </summary>
        Private Sub OnGetMultiDelivery2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMultiDelivery2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String array reaches the handler as e.Result.
                RaiseEvent GetMultiDelivery2Completed(Me, New GetMultiDelivery2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ids come first, then the credentials. The object array below must keep that order to
        ''' match the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeliveries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeliveries(ByVal recIds As Long(), ByVal username As String, ByVal password As String) As Integer()
            ' Invoke matches this array to the parameters by position, so recIds must stay first,
            ' followed by username and password.
            Dim results() As Object = Me.Invoke("GetDeliveries", New Object() {recIds, username, password})
            ' Casts to an Integer array. Its length is whatever the service returns, and nothing
            ' here compares it with recIds.
            Return CType(results(0),Integer())
        End Function
        
        ''' <summary>
        ''' Starts GetDeliveries with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetDeliveriesAsync(ByVal recIds As Long(), ByVal username As String, ByVal password As String)
            Me.GetDeliveriesAsync(recIds, username, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the ids-first order of the blocking call.
        ''' </summary>
        Public Overloads Sub GetDeliveriesAsync(ByVal recIds As Long(), ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.GetDeliveriesOperationCompleted Is Nothing) Then
                Me.GetDeliveriesOperationCompleted = AddressOf Me.OnGetDeliveriesOperationCompleted
            End If
            ' The Integer array later reaches GetDeliveriesCompleted.
            Me.InvokeAsync("GetDeliveries", New Object() {recIds, username, password}, Me.GetDeliveriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDeliveriesCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetDeliveriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome, so e.Result gives the Integer array.
                RaiseEvent GetDeliveriesCompleted(Me, New GetDeliveriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Despite the plural name, this sends one String id and gets back one Integer, with no
        ''' credentials. GetDeliveries and GetDeliveries3, by contrast, take arrays together with a
        ''' username and password.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeliveries2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeliveries2(ByVal recId As String) As Integer
            ' This is a one-element request holding the String id.
            Dim results() As Object = Me.Invoke("GetDeliveries2", New Object() {recId})
            ' Only a single Integer is read back.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts GetDeliveries2 with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetDeliveries2Async(ByVal recId As String)
            Me.GetDeliveries2Async(recId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the one-string request.
        ''' </summary>
        Public Overloads Sub GetDeliveries2Async(ByVal recId As String, ByVal userState As Object)
            If (Me.GetDeliveries2OperationCompleted Is Nothing) Then
                Me.GetDeliveries2OperationCompleted = AddressOf Me.OnGetDeliveries2OperationCompleted
            End If
            Me.InvokeAsync("GetDeliveries2", New Object() {recId}, Me.GetDeliveries2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDeliveries2Completed only when subscribed.
        ''' </summary>
        Private Sub OnGetDeliveries2OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveries2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single Integer reaches the handler as e.Result.
                RaiseEvent GetDeliveries2Completed(Me, New GetDeliveries2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like GetDeliveries, but the ids are strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeliveries3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeliveries3(ByVal recId As String(), ByVal username As String, ByVal password As String) As Integer()
            ' The String id array comes first, in the same position as recIds in GetDeliveries.
            Dim results() As Object = Me.Invoke("GetDeliveries3", New Object() {recId, username, password})
            ' Casts to an Integer array, as GetDeliveries does.
            Return CType(results(0),Integer())
        End Function
        
        ''' <summary>
        ''' Starts GetDeliveries3 with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetDeliveries3Async(ByVal recId As String(), ByVal username As String, ByVal password As String)
            Me.GetDeliveries3Async(recId, username, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the ids-first order of the blocking call.
        ''' </summary>
        Public Overloads Sub GetDeliveries3Async(ByVal recId As String(), ByVal username As String, ByVal password As String, ByVal userState As Object)
            If (Me.GetDeliveries3OperationCompleted Is Nothing) Then
                Me.GetDeliveries3OperationCompleted = AddressOf Me.OnGetDeliveries3OperationCompleted
            End If
            Me.InvokeAsync("GetDeliveries3", New Object() {recId, username, password}, Me.GetDeliveries3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDeliveries3Completed only when subscribed.
        ''' </summary>
        Private Sub OnGetDeliveries3OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveries3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer array reaches the handler as e.Result.
                RaiseEvent GetDeliveries3Completed(Me, New GetDeliveries3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' isRead is sent as given, and the service decides how it filters the count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInboxCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInboxCount(ByVal username As String, ByVal password As String, ByVal isRead As Boolean) As Integer
            ' isRead is boxed and sent as a boolean element after the credentials.
            Dim results() As Object = Me.Invoke("GetInboxCount", New Object() {username, password, isRead})
            ' The count comes back as an Integer through the runtime conversion.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts GetInboxCount with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetInboxCountAsync(ByVal username As String, ByVal password As String, ByVal isRead As Boolean)
            Me.GetInboxCountAsync(username, password, isRead, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the three-value request.
        ''' </summary>
        Public Overloads Sub GetInboxCountAsync(ByVal username As String, ByVal password As String, ByVal isRead As Boolean, ByVal userState As Object)
            If (Me.GetInboxCountOperationCompleted Is Nothing) Then
                Me.GetInboxCountOperationCompleted = AddressOf Me.OnGetInboxCountOperationCompleted
            End If
            Me.InvokeAsync("GetInboxCount", New Object() {username, password, isRead}, Me.GetInboxCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetInboxCountCompleted only when subscribed.
        ''' </summary>
        Private Sub OnGetInboxCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInboxCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count reaches the handler as e.Result.
                RaiseEvent GetInboxCountCompleted(Me, New GetInboxCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The lower-case method name also appears in the SOAP action and in the Invoke string.
        ''' Changing its casing to match the other methods would break the lookup. location, from,
        ''' index and count go out unchanged, and any paging bounds are applied by the service.
        ''' Callers should handle both Nothing and an empty array in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMessages(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer) As MessagesBL()
            ' location, index and count are boxed Integers, and from is sent as a String between
            ' location and index.
            Dim results() As Object = Me.Invoke("getMessages", New Object() {username, password, location, from, index, count})
            ' The elements are read as MessagesBL. The XmlInclude on Send names BaseBL, and the
            ' one on BaseBL names MessagesBL, so the serializer knows both types.
            Return CType(results(0),MessagesBL())
        End Function
        
        ''' <summary>
        ''' Starts getMessages with userState Nothing.
        ''' </summary>
        Public Overloads Sub getMessagesAsync(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer)
            Me.getMessagesAsync(username, password, location, from, index, count, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and keeps the six-value order of the blocking call.
        ''' </summary>
        Public Overloads Sub getMessagesAsync(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer, ByVal userState As Object)
            If (Me.getMessagesOperationCompleted Is Nothing) Then
                Me.getMessagesOperationCompleted = AddressOf Me.OngetMessagesOperationCompleted
            End If
            ' The Invoke string keeps the lower-case operation name here as well.
            Me.InvokeAsync("getMessages", New Object() {username, password, location, from, index, count}, Me.getMessagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler name also uses the lower-case spelling, and it raises getMessagesCompleted
        ''' only when subscribed.
        ''' </summary>
        Private Sub OngetMessagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMessagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The MessagesBL array reaches the handler as e.Result.
                RaiseEvent getMessagesCompleted(Me, New getMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' text is an array here, while SendByBaseNumber2 and SendByBaseNumber3 take a single
        ''' string. bodyId is sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendByBaseNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendByBaseNumber(ByVal username As String, ByVal password As String, ByVal text() As String, ByVal [to] As String, ByVal bodyId As Integer) As String
            ' text is a String array here, and bodyId is a boxed Integer sent last.
            Dim results() As Object = Me.Invoke("SendByBaseNumber", New Object() {username, password, text, [to], bodyId})
            ' The String reply passes through the runtime conversion, so Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts SendByBaseNumber with userState Nothing.
        ''' </summary>
        Public Overloads Sub SendByBaseNumberAsync(ByVal username As String, ByVal password As String, ByVal text() As String, ByVal [to] As String, ByVal bodyId As Integer)
            Me.SendByBaseNumberAsync(username, password, text, [to], bodyId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and keeps the five-value order.
        ''' </summary>
        Public Overloads Sub SendByBaseNumberAsync(ByVal username As String, ByVal password As String, ByVal text() As String, ByVal [to] As String, ByVal bodyId As Integer, ByVal userState As Object)
            If (Me.SendByBaseNumberOperationCompleted Is Nothing) Then
                Me.SendByBaseNumberOperationCompleted = AddressOf Me.OnSendByBaseNumberOperationCompleted
            End If
            Me.InvokeAsync("SendByBaseNumber", New Object() {username, password, text, [to], bodyId}, Me.SendByBaseNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendByBaseNumberCompleted only when subscribed.
        ''' </summary>
        Private Sub OnSendByBaseNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendByBaseNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply reaches the handler as e.Result.
                RaiseEvent SendByBaseNumberCompleted(Me, New SendByBaseNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter order as SendByBaseNumber, but text is a single String rather than an
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendByBaseNumber2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendByBaseNumber2(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String, ByVal bodyId As Integer) As String
            ' Five request values, with bodyId last.
            Dim results() As Object = Me.Invoke("SendByBaseNumber2", New Object() {username, password, text, [to], bodyId})
            ' A single String is read back.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts SendByBaseNumber2 with userState Nothing.
        ''' </summary>
        Public Overloads Sub SendByBaseNumber2Async(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String, ByVal bodyId As Integer)
            Me.SendByBaseNumber2Async(username, password, text, [to], bodyId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the request.
        ''' </summary>
        Public Overloads Sub SendByBaseNumber2Async(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String, ByVal bodyId As Integer, ByVal userState As Object)
            If (Me.SendByBaseNumber2OperationCompleted Is Nothing) Then
                Me.SendByBaseNumber2OperationCompleted = AddressOf Me.OnSendByBaseNumber2OperationCompleted
            End If
            Me.InvokeAsync("SendByBaseNumber2", New Object() {username, password, text, [to], bodyId}, Me.SendByBaseNumber2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendByBaseNumber2Completed only when subscribed.
        ''' </summary>
        Private Sub OnSendByBaseNumber2OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendByBaseNumber2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply reaches the handler as e.Result.
                RaiseEvent SendByBaseNumber2Completed(Me, New SendByBaseNumber2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This form has no bodyId. Only the credentials, text and recipient are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendByBaseNumber3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendByBaseNumber3(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String) As String
            ' This is a four-element request, credentials first, then text and [to].
            Dim results() As Object = Me.Invoke("SendByBaseNumber3", New Object() {username, password, text, [to]})
            ' A single String is read back.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts SendByBaseNumber3 with userState Nothing.
        ''' </summary>
        Public Overloads Sub SendByBaseNumber3Async(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String)
            Me.SendByBaseNumber3Async(username, password, text, [to], Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use and queues the four-value request.
        ''' </summary>
        Public Overloads Sub SendByBaseNumber3Async(ByVal username As String, ByVal password As String, ByVal text As String, ByVal [to] As String, ByVal userState As Object)
            If (Me.SendByBaseNumber3OperationCompleted Is Nothing) Then
                Me.SendByBaseNumber3OperationCompleted = AddressOf Me.OnSendByBaseNumber3OperationCompleted
            End If
            Me.InvokeAsync("SendByBaseNumber3", New Object() {username, password, text, [to]}, Me.SendByBaseNumber3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendByBaseNumber3Completed only when subscribed.
        ''' </summary>
        Private Sub OnSendByBaseNumber3OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendByBaseNumber3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply reaches the handler as e.Result.
                RaiseEvent SendByBaseNumber3Completed(Me, New SendByBaseNumber3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' After this, the cancelled call's Completed event reports Cancelled as true, and
            ' reading e.Result then throws InvalidOperationException.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns true only for an absolute URL whose host is the name localhost, in any letter
        ''' case, on port 1024 or above. A numeric loopback address never matches, because only the
        ''' host name is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as non-local instead of throwing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' In the Url setter, this makes the first test false, so leaving an unset address
                ' never clears default credentials.
                Return false
            End If
            ' Any other string is parsed here. A relative or malformed URL throws
            ' UriFormatException rather than returning false.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. Localhost on port 8080 gives true. Localhost on the
            ' default HTTP port 80 gives false, and so does any other host on port 8080.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Worked example: an absolute localhost URL on port 1024, the lowest port that
                ' passes, returns true here.
                Return true
            End If
            ' Worked example: localhost on port 1023 returns false. So does localhost with no port
            ' written, because the URI then uses the scheme's default port, such as 80 for http.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSimpleSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SendSimpleSMSCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendSimpleSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the invocation's Results array by reference, and only index 0 is read in this
        ''' class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly, such as Send's completion handlers, can
        ''' create one. The base constructor stores the error, the cancel flag and the state that
        ''' RaiseExceptionIfNecessary checks later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without checks. On a failed or cancelled call, the accessor below throws
            ' before this array is ever indexed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled. Check e.Error and e.Cancelled
                ' first to avoid both.
                Me.RaiseExceptionIfNecessary
                ' Casts to the same String array type that the blocking SendSimpleSMS returns.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSimpleSMS2CompletedEventHandler(ByVal sender As Object, ByVal e As SendSimpleSMS2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendSimpleSMS2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the full result array, with index 0 carrying the reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called from OnSendSimpleSMS2OperationCompleted with the invocation's four values in this
        ''' order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigns the array reference, so no copy is made.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Each read of Result repeats this check, so reading it twice on a failed call
                ' throws twice.
                Me.RaiseExceptionIfNecessary
                ' Returns the single-recipient String reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSmsCompletedEventHandler(ByVal sender As Object, ByVal e As SendSmsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendSmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds three slots: 0 is the Integer return, 1 is recId and 2 is status.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same Friend constructor as the other completion classes, fed from
        ''' OnSendSmsOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' All three output values stay in this one array until a property reads them.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' The same failure and cancel check guards each of the three accessors separately.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0, the operation's Integer return value.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property recId() As Long()
            Get
                ' recId also runs the check, so a failed call throws here even if Result was never
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1, the recId array from the response. The caller's original array is
                ' not changed.
                Return CType(Me.results(1),Long())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property status() As Byte()
            Get
                ' The status accessor is guarded the same way.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2, the status bytes already decoded from base64.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendWithDomainCompletedEventHandler(ByVal sender As Object, ByVal e As SendWithDomainCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendWithDomainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for SendWithDomain.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnSendWithDomainOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the String reply, or Nothing if the slot is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetSmsPriceCompletedEventHandler(ByVal sender As Object, ByVal e As GetSmsPriceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSmsPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetSmsPrice.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetSmsPriceOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to Double with the runtime conversion used by the blocking call.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetCreditCompletedEventHandler(ByVal sender As Object, ByVal e As GetCreditCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetCredit.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetCreditOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the balance as a Double.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDeliveryCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDeliveryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetDelivery.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetDeliveryOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to Integer. A Nothing slot would read as 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDelivery2CompletedEventHandler(ByVal sender As Object, ByVal e As GetDelivery2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDelivery2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetDelivery2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetDelivery2OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Integer, the same as GetDeliveryCompletedEventArgs.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMultiDeliveryCompletedEventHandler(ByVal sender As Object, ByVal e As GetMultiDeliveryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMultiDeliveryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetMultiDelivery.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetMultiDeliveryOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes, and the cast throws on any other type.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMultiDelivery2CompletedEventHandler(ByVal sender As Object, ByVal e As GetMultiDelivery2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMultiDelivery2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetMultiDelivery2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetMultiDelivery2OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the String array reply.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDeliveriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveriesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDeliveriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetDeliveries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetDeliveriesOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Integer array, with the length the service chose.
                Return CType(Me.results(0),Integer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDeliveries2CompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveries2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDeliveries2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetDeliveries2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetDeliveries2OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns one Integer, not an array, unlike the other GetDeliveries forms.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetDeliveries3CompletedEventHandler(ByVal sender As Object, ByVal e As GetDeliveries3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDeliveries3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetDeliveries3.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetDeliveries3OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Integer array for the String ids.
                Return CType(Me.results(0),Integer())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetInboxCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetInboxCountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetInboxCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for GetInboxCount.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnGetInboxCountOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Integer count.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As getMessagesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMessagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for getMessages.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OngetMessagesOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MessagesBL()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the MessagesBL array, which may be Nothing.
                Return CType(Me.results(0),MessagesBL())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MessagesBL
        Inherits BaseBL
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(MessagesBL)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BaseBL
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendByBaseNumberCompletedEventHandler(ByVal sender As Object, ByVal e As SendByBaseNumberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendByBaseNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for SendByBaseNumber.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnSendByBaseNumberOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the String reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendByBaseNumber2CompletedEventHandler(ByVal sender As Object, ByVal e As SendByBaseNumber2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendByBaseNumber2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for SendByBaseNumber2.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnSendByBaseNumber2OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the String reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendByBaseNumber3CompletedEventHandler(ByVal sender As Object, ByVal e As SendByBaseNumber3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendByBaseNumber3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array for SendByBaseNumber3.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the values from OnSendByBaseNumber3OperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the String reply, with Nothing passed through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
