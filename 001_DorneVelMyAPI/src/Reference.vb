Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client for one SOAP endpoint with 37 operations. Each operation name ends in two tags. The
''' first tag is the type of Data sent and the second is the type returned: STR is String, DS is
''' DataSet, ZIP is a Byte array carried as base64. Credits_STR and Credits_DS take no Data.
''' Every operation has a blocking function, two Async overloads, a private completion callback
''' and a public Completed event. The binding namespace below is repeated in every SOAPAction
''' and in every request and response namespace, so moving to another namespace means changing
''' all of them together. DebuggerStepThrough makes the debugger step over these members instead
''' of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="APISoap", [Namespace]:="http://www.albemex.com/api5")>  _
Public Class API
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callbacks for InvokeAsync, one per operation. Each is created on the first
    ''' asynchronous call of its operation and reused afterwards. An instance that only makes
    ''' blocking calls leaves them all Nothing.
    ''' </summary>
    Private Credits_STROperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback slot for Credits_DS. It stays Nothing until Credits_DSAsync runs once. From then on
    ''' it points at OnCredits_DSOperationCompleted on this same instance.
    ''' </summary>
    Private Credits_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The five Send slots pair one to one with the five Send operations. Send_ZIP_ZIP is the only
    ''' pairing where both directions carry bytes.
    ''' </summary>
    Private Send_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Send_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Send_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Send_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Send_ZIP_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The six Sent slots cover two inputs (STR, DS) crossed with three outputs (DS, STR, ZIP), so
    ''' 2 × 3 = 6. The Reply slots below repeat the same grid.
    ''' </summary>
    Private Sent_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Sent_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Sent_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Sent_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Sent_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Sent_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each Reply slot is read and written only by its own Async overload. Two families therefore
    ''' never share a callback, even where their type tags match.
    ''' </summary>
    Private Reply_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Reply_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Reply_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Reply_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Reply_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Reply_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Plain ShortCode has four slots, STR and DS in each direction, and no ZIP result.
    ''' ShortCode_Update below has the same four.
    ''' </summary>
    Private ShortCode_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Update_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Update_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Update_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Update_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ShortCode_Get has six slots: the four STR and DS combinations, plus STR_ZIP and DS_ZIP.
    ''' </summary>
    Private ShortCode_Get_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Get_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Get_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Get_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Get_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ShortCode_Get_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Groups_List closes the list with four slots. The total is 2 + 5 + 6 + 6 + 4 + 4 + 6 + 4 =
    ''' 37, one per operation.
    ''' </summary>
    Private Groups_List_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Groups_List_STR_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Groups_List_DS_STROperationCompleted As System.Threading.SendOrPostCallback
    
    Private Groups_List_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' False while UseDefaultCredentials still holds the constructor's automatic choice. True
    ''' once a caller has set it, or from the start when the configured address is not local.
    ''' The Url setter checks this flag before turning credentials off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' The endpoint is read from the application settings entry DorneVel_MyAPI_API, so
    ''' changing that setting moves every call without a rebuild. Default credentials, meaning
    ''' the identity the process runs under, are turned on only when that address counts as
    ''' local by IsLocalFileSystemWebService.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first. When the Url assignment below reaches the shadowing
        ' setter, MyBase.Url holds no address yet, so the credential branch there finds nothing
        ' local to leave and simply stores the configured address.
        MyBase.New
        ' This assignment goes through the shadowing Url setter below, so the same credential
        ' rules apply here as to any later change of address.
        Me.Url = My.MySettings.Default.DorneVel_MyAPI_API
        ' Worked case: a localhost address on port 8080 passes both tests, because 8080 ≥ 1024 and
        ' the host matches, so default credentials are switched on. The same host with no port
        ' reports 80 and goes to Else. An empty setting returns False and also lands in Else.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This goes through the shadowing property, not MyBase.
            ' useDefaultCredentialsSetExplicitly therefore becomes True for a moment, until the
            ' next statement clears it.
            Me.UseDefaultCredentials = true
            ' This must follow the line above. Assigning Me.UseDefaultCredentials runs the
            ' shadowing setter, which sets the flag to True. This line puts it back to False
            ' to record that the value came from the constructor and not from a caller.
            ' Swapping the two lines leaves the flag True, and the Url setter would then never
            ' turn credentials back off.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local starting address the setting is treated as fixed. A later change
            ' of Url to or from localhost never toggles UseDefaultCredentials on its own,
            ' because nothing here sets the flag back to False.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows, not Overrides. An assignment made through a SoapHttpClientProtocol or
    ''' WebClientProtocol reference reaches the base property directly and skips the credential
    ''' reset in this setter.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            ' Reads straight from the base. It also reflects an address assigned through a
            ' base-class reference, which bypassed the setter below.
            Return MyBase.Url
        End Get
        Set
            ' Trace: the instance started on a localhost port 8080 address and the flag is False.
            ' Assigning an address on another host makes the third test True, so credentials go
            ' off before the new address is stored. Assigning another localhost port above 1023
            ' leaves them on. The first test always runs, so the old address is parsed on every
            ' assignment.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes to MyBase on purpose. Going through Me.UseDefaultCredentials would
                ' mark the value as explicitly set and block every later reset.
                MyBase.UseDefaultCredentials = false
            End If
            ' Because AndAlso short-circuits, value is parsed as a Uri only when the first two
            ' conditions hold. Otherwise it is stored with no check made here.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also Shadows. Setting the value through a base-class reference changes the credentials
    ''' but leaves useDefaultCredentialsSetExplicitly untouched, so the Url setter may still
    ''' override it later.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            ' Reports the base value. That value may have been changed through a base-class
            ' reference without the flag recording it.
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' Setting False counts as explicit too. The flag records that a caller chose, not
            ' which value was chosen, so writing False still stops any later automatic reset by
            ' the Url setter.
            MyBase.UseDefaultCredentials = value
            ' Once a caller sets this, the Url setter stops resetting credentials for the rest
            ' of this instance's life. Nothing outside the constructor sets the flag back to
            ' False.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each event is raised when the matching Async call finishes. It runs on the
    ''' SynchronizationContext that was current when the call started. A call started from the
    ''' Windows Forms UI thread therefore reports back on that thread, and handlers may touch
    ''' controls directly. The subscriber list is read at completion time, so a handler added
    ''' after the call starts still runs.
    ''' </summary>
    Public Event Credits_STRCompleted As Credits_STRCompletedEventHandler
    
    ''' <summary>
    ''' Raised only from OnCredits_DSOperationCompleted. Handlers receive this API instance as
    ''' sender, and a Credits_DSCompletedEventArgs whose Result is a DataSet.
    ''' </summary>
    Public Event Credits_DSCompleted As Credits_DSCompletedEventHandler
    
    ''' <summary>
    ''' For each event here, VB keeps the subscriber list in a hidden field named after the event
    ''' with "Event" appended. The On...OperationCompleted callbacks test that field for Nothing
    ''' before raising.
    ''' </summary>
    Public Event Send_STR_DSCompleted As Send_STR_DSCompletedEventHandler
    
    Public Event Send_STR_STRCompleted As Send_STR_STRCompletedEventHandler
    
    Public Event Send_DS_STRCompleted As Send_DS_STRCompletedEventHandler
    
    Public Event Send_DS_DSCompleted As Send_DS_DSCompletedEventHandler
    
    ''' <summary>
    ''' The only event whose call sent bytes as well as received them. The other ZIP events deliver
    ''' bytes only in the result.
    ''' </summary>
    Public Event Send_ZIP_ZIPCompleted As Send_ZIP_ZIPCompletedEventHandler
    
    ''' <summary>
    ''' Sent events map one to one onto the Sent functions. A handler on Sent_STR_DSCompleted never
    ''' hears about a Sent_DS_DS call, even though both return a DataSet.
    ''' </summary>
    Public Event Sent_STR_DSCompleted As Sent_STR_DSCompletedEventHandler
    
    Public Event Sent_STR_STRCompleted As Sent_STR_STRCompletedEventHandler
    
    Public Event Sent_DS_STRCompleted As Sent_DS_STRCompletedEventHandler
    
    Public Event Sent_DS_DSCompleted As Sent_DS_DSCompletedEventHandler
    
    Public Event Sent_STR_ZIPCompleted As Sent_STR_ZIPCompletedEventHandler
    
    Public Event Sent_DS_ZIPCompleted As Sent_DS_ZIPCompletedEventHandler
    
    ''' <summary>
    ''' Six Reply events follow, one per Reply function, in the same order as the Sent events above.
    ''' </summary>
    Public Event Reply_STR_DSCompleted As Reply_STR_DSCompletedEventHandler
    
    Public Event Reply_STR_STRCompleted As Reply_STR_STRCompletedEventHandler
    
    Public Event Reply_DS_STRCompleted As Reply_DS_STRCompletedEventHandler
    
    Public Event Reply_DS_DSCompleted As Reply_DS_DSCompletedEventHandler
    
    Public Event Reply_STR_ZIPCompleted As Reply_STR_ZIPCompletedEventHandler
    
    Public Event Reply_DS_ZIPCompleted As Reply_DS_ZIPCompletedEventHandler
    
    ''' <summary>
    ''' Each of the three short code families has its own events. A handler must be attached to the
    ''' family that was actually called, or it never runs.
    ''' </summary>
    Public Event ShortCode_STR_DSCompleted As ShortCode_STR_DSCompletedEventHandler
    
    Public Event ShortCode_STR_STRCompleted As ShortCode_STR_STRCompletedEventHandler
    
    Public Event ShortCode_DS_STRCompleted As ShortCode_DS_STRCompletedEventHandler
    
    Public Event ShortCode_DS_DSCompleted As ShortCode_DS_DSCompletedEventHandler
    
    ''' <summary>
    ''' Four ShortCode_Update events. Their event args types match those of plain ShortCode in shape
    ''' but are distinct classes, so one handler method cannot serve both through a single typed
    ''' parameter.
    ''' </summary>
    Public Event ShortCode_Update_STR_DSCompleted As ShortCode_Update_STR_DSCompletedEventHandler
    
    Public Event ShortCode_Update_STR_STRCompleted As ShortCode_Update_STR_STRCompletedEventHandler
    
    Public Event ShortCode_Update_DS_STRCompleted As ShortCode_Update_DS_STRCompletedEventHandler
    
    Public Event ShortCode_Update_DS_DSCompleted As ShortCode_Update_DS_DSCompletedEventHandler
    
    ''' <summary>
    ''' Six ShortCode_Get events. The last two report byte results.
    ''' </summary>
    Public Event ShortCode_Get_STR_DSCompleted As ShortCode_Get_STR_DSCompletedEventHandler
    
    Public Event ShortCode_Get_STR_STRCompleted As ShortCode_Get_STR_STRCompletedEventHandler
    
    Public Event ShortCode_Get_DS_STRCompleted As ShortCode_Get_DS_STRCompletedEventHandler
    
    Public Event ShortCode_Get_DS_DSCompleted As ShortCode_Get_DS_DSCompletedEventHandler
    
    Public Event ShortCode_Get_STR_ZIPCompleted As ShortCode_Get_STR_ZIPCompletedEventHandler
    
    Public Event ShortCode_Get_DS_ZIPCompleted As ShortCode_Get_DS_ZIPCompletedEventHandler
    
    ''' <summary>
    ''' The last four events, one per Groups_List form. Only string and DataSet results occur here.
    ''' </summary>
    Public Event Groups_List_STR_DSCompleted As Groups_List_STR_DSCompletedEventHandler
    
    Public Event Groups_List_STR_STRCompleted As Groups_List_STR_STRCompletedEventHandler
    
    Public Event Groups_List_DS_STRCompleted As Groups_List_DS_STRCompletedEventHandler
    
    ''' <summary>
    ''' With this declaration the class exposes 37 Completed events, each paired with exactly one
    ''' private callback and one callback slot.
    ''' </summary>
    Public Event Groups_List_DS_DSCompleted As Groups_List_DS_DSCompletedEventHandler
    
    ''' <summary>
    ''' The SOAPAction URI and the request and response namespaces must match what the service
    ''' expects. In literal, wrapped style each parameter name becomes an XML element name, so
    ''' renaming Username or Password renames the elements the server reads. This operation
    ''' sends only those two elements, and no Data element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Credits_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Credits_STR(ByVal Username As String, ByVal Password As String) As String
        ' Invoke looks up this method's SOAP description by the name given, so the string must
        ' stay equal to the function name. The call blocks until the response arrives or
        ' Timeout runs out. A server fault is thrown here as SoapException and a transport
        ' failure as WebException. Username and Password are sent again in every request,
        ' since nothing here keeps a session.
        Dim results() As Object = Me.Invoke("Credits_STR", New Object() {Username, Password})
        ' results(0) holds the single return value. A missing response element yields Nothing,
        ' and CType passes Nothing through, so callers receive Nothing rather than an
        ' exception.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the state. Calls started this way all report a UserState of Nothing
    ''' and cannot be told apart in the Completed handler.
    ''' </summary>
    Public Overloads Sub Credits_STRAsync(ByVal Username As String, ByVal Password As String)
        ' Forwarding keeps the callback setup in one place. Changing how the call is issued means
        ' editing only the three-argument overload.
        Me.Credits_STRAsync(Username, Password, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back unchanged as UserState in the event args, and CancelAsync uses it
    ''' to pick the call to cancel. Overlapping calls therefore need distinct state objects to
    ''' be matched or cancelled separately.
    ''' </summary>
    Public Overloads Sub Credits_STRAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
        ' The delegate is bound once per instance and reused, so repeated calls do not
        ' allocate a new callback each time.
        If (Me.Credits_STROperationCompleted Is Nothing) Then
            ' AddressOf Me binds the instance method. Completions therefore raise this instance's
            ' events and no other, even when several API objects are alive.
            Me.Credits_STROperationCompleted = AddressOf Me.OnCredits_STROperationCompleted
        End If
        ' Returns at once. The request runs off the calling thread, and the callback is posted
        ' back through the SynchronizationContext captured here.
        Me.InvokeAsync("Credits_STR", New Object() {Username, Password}, Me.Credits_STROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the object that InvokeAsync hands back, once for each finished, failed or cancelled
    ''' Credits_STR call, on the context captured when the call began.
    ''' </summary>
    Private Sub OnCredits_STROperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome is dropped silently, including any fault
        ' carried in Error. Nothing is rethrown to the code that started the call.
        If (Not (Me.Credits_STRCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to the callback, which is why
            ' this CType is expected to succeed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are carried over unchanged, so handlers can check
            ' for a fault or a cancellation before reading the result.
            RaiseEvent Credits_STRCompleted(Me, New Credits_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the same request as Credits_STR. Only the result form differs: the DataSet is read
    ''' from the schema and rows in the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Credits_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Credits_DS(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
        ' Same two arguments and element names as Credits_STR. The server tells the two apart only
        ' by the SOAPAction and the operation name taken from the attribute above.
        Dim results() As Object = Me.Invoke("Credits_DS", New Object() {Username, Password})
        ' A DataSet built from the response is a new object owned by the caller, and changing
        ' it never affects the server.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Convenience form. It passes Nothing on as userState, so the handler cannot tell this call
    ''' from any other call started the same way.
    ''' </summary>
    Public Overloads Sub Credits_DSAsync(ByVal Username As String, ByVal Password As String)
        Me.Credits_DSAsync(Username, Password, Nothing)
    End Sub
    
    Public Overloads Sub Credits_DSAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
        ' Checked on every call. Only the first asynchronous Credits_DS call in this instance's
        ' life takes the branch.
        If (Me.Credits_DSOperationCompleted Is Nothing) Then
            Me.Credits_DSOperationCompleted = AddressOf Me.OnCredits_DSOperationCompleted
        End If
        ' Returns before the request completes. The DataSet arrives later through
        ' Credits_DSCompleted, never as a return value.
        Me.InvokeAsync("Credits_DS", New Object() {Username, Password}, Me.Credits_DSOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished Credits_DS call, including failed and cancelled ones.
    ''' </summary>
    Private Sub OnCredits_DSOperationCompleted(ByVal arg As Object)
        ' Credits_DSCompletedEvent is the event's backing field. Testing it avoids building event
        ' args that no handler would read.
        If (Not (Me.Credits_DSCompletedEvent) Is Nothing) Then
            ' InvokeCompletedEventArgs carries the results array, which
            ' Credits_DSCompletedEventArgs later casts to a DataSet.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is handed over as it is. The DataSet inside is cast only when a
            ' handler reads Result.
            RaiseEvent Credits_DSCompleted(Me, New Credits_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Data travels as one string element, and this client never checks its format. XML
    ''' escaping is applied on the way out, so a "&lt;" in Data is written as "&amp;lt;" and
    ''' arrives as "&lt;".
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Three elements go out in the order Username, Password, Data. Invoke maps array positions
        ' to the method's parameters, so the array order must follow the signature.
        Dim results() As Object = Me.Invoke("Send_STR_DS", New Object() {Username, Password, Data})
        ' Nothing passes through CType unchanged. An absent DataSet therefore reaches the caller
        ' as Nothing, and code that walks Tables must check for it first.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Two overloads share this name. VB picks this one for three arguments and the one below when
    ''' a fourth, state object is added.
    ''' </summary>
    Public Overloads Sub Send_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Send_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    ''' <summary>
    ''' Any object can serve as userState. Its type matters only to the handler that casts it back
    ''' from e.UserState.
    ''' </summary>
    Public Overloads Sub Send_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Send_STR_DSOperationCompleted Is Nothing) Then
            Me.Send_STR_DSOperationCompleted = AddressOf Me.OnSend_STR_DSOperationCompleted
        End If
        ' Data is a String and cannot change after this call. What is sent is fixed here, unlike
        ' the DataSet and byte array forms.
        Me.InvokeAsync("Send_STR_DS", New Object() {Username, Password, Data}, Me.Send_STR_DSOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Posted back through the captured context. With no context, as in a console or service
    ''' process, it runs on a pool thread.
    ''' </summary>
    Private Sub OnSend_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Send_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Send_STR_DSCompletedEventArgs exposes Result as a DataSet. The cast happens in its
            ' Result getter, not here.
            RaiseEvent Send_STR_DSCompleted(Me, New Send_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request as Send_STR_DS, with the reply returned as a single string instead of a
    ''' DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Sends the same three elements as Send_STR_DS. Only the SOAPAction and the expected
        ' response type differ, so the server decides the reply shape from the action alone.
        Dim results() As Object = Me.Invoke("Send_STR_STR", New Object() {Username, Password, Data})
        ' An empty response element deserializes as an empty string and a missing one as Nothing.
        ' Callers that must tell these apart should test Is Nothing before Length.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Send_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Send_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    ''' <summary>
    ''' The four-argument overload is where every Send_STR_STR async call ends up. The
    ''' three-argument form only adds Nothing as the state.
    ''' </summary>
    Public Overloads Sub Send_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Send_STR_STROperationCompleted Is Nothing) Then
            Me.Send_STR_STROperationCompleted = AddressOf Me.OnSend_STR_STROperationCompleted
        End If
        ' The argument array is built fresh on each call. Concurrent calls do not share parameter
        ' storage even though they share the callback.
        Me.InvokeAsync("Send_STR_STR", New Object() {Username, Password, Data}, Me.Send_STR_STROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' A single callback instance serves every pending Send_STR_STR call. The calls are told apart
    ''' only through UserState.
    ''' </summary>
    Private Sub OnSend_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Send_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is Nothing on success. On a server fault it holds the SoapException that the
            ' blocking form would have thrown.
            RaiseEvent Send_STR_STRCompleted(Me, New Send_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The DataSet is serialized together with its schema, so table and column names reach the
    ''' server exactly as they are in the DataSet. Renaming a column changes what the server
    ''' receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' The DataSet is serialized during this call. Changes made to it after Send_DS_STR returns
        ' never reach the server.
        Dim results() As Object = Me.Invoke("Send_DS_STR", New Object() {Username, Password, Data})
        ' The reply is plain text, even though a DataSet went out. Any structure in it must be
        ' parsed by the caller.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes the caller's DataSet reference on as it is. No copy is taken at this point.
    ''' </summary>
    Public Overloads Sub Send_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Send_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Send_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Send_DS_STROperationCompleted Is Nothing) Then
            Me.Send_DS_STROperationCompleted = AddressOf Me.OnSend_DS_STROperationCompleted
        End If
        ' Unlike the blocking form, the DataSet is written to the request later, on another
        ' thread. Editing its rows right after this call can change what is sent.
        Me.InvokeAsync("Send_DS_STR", New Object() {Username, Password, Data}, Me.Send_DS_STROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised for Send_DS_STR only. A handler that expects a DataSet result must use the Send_DS_DS
    ''' event instead.
    ''' </summary>
    Private Sub OnSend_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Send_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True only when CancelAsync found this call by its userState. A
            ' transport failure sets Error instead.
            RaiseEvent Send_DS_STRCompleted(Me, New Send_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DataSet in and DataSet out. The serialization rules for both directions are those
    ''' described at Send_DS_STR and Credits_DS.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' Blocks until the server answers. Called on a UI thread, this keeps the window
        ' unresponsive for the whole round trip.
        Dim results() As Object = Me.Invoke("Send_DS_DS", New Object() {Username, Password, Data})
        ' After this call there are two DataSets. Data remains the caller's own object, and the
        ' result is separate, built from the response.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Send_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Send_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    ''' <summary>
    ''' A Nothing DataSet is passed on into the request array as Nothing. This overload performs no
    ''' check of its own.
    ''' </summary>
    Public Overloads Sub Send_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Send_DS_DSOperationCompleted Is Nothing) Then
            Me.Send_DS_DSOperationCompleted = AddressOf Me.OnSend_DS_DSOperationCompleted
        End If
        ' The callback and the state travel together. The base class keeps userState with the
        ' pending request until completion.
        Me.InvokeAsync("Send_DS_DS", New Object() {Username, Password, Data}, Me.Send_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnSend_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Send_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSet in Result is created on the thread that read the response, then handed
            ' to handlers on the captured context.
            RaiseEvent Send_DS_DSCompleted(Me, New Send_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation that sends bytes. Both Data and the result are base64Binary, where
    ''' every 3 bytes become 4 characters. A 30,000-byte payload therefore costs 40,000
    ''' characters in the request body, before any SOAP overhead.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_ZIP_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Send_ZIP_ZIP(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Base64 rounds up to whole groups of three bytes. A 10-byte array becomes four groups, so
        ' 16 characters with padding, where exact scaling would give 13.3.
        Dim results() As Object = Me.Invoke("Send_ZIP_ZIP", New Object() {Username, Password, Data})
        ' The array is decoded from base64 before it is returned. A missing result element
        ' gives Nothing, not an empty array.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Passes the same array reference to the overload below. Nothing is copied here.
    ''' </summary>
    Public Overloads Sub Send_ZIP_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data() As Byte)
        Me.Send_ZIP_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Send_ZIP_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data() As Byte, ByVal userState As Object)
        ' The callback slot is filled once. Later calls reuse it no matter what Data they send.
        If (Me.Send_ZIP_ZIPOperationCompleted Is Nothing) Then
            Me.Send_ZIP_ZIPOperationCompleted = AddressOf Me.OnSend_ZIP_ZIPOperationCompleted
        End If
        ' The Data array is serialized when the request is written, on another thread.
        ' Changing its contents after this call returns can change what is actually sent.
        Me.InvokeAsync("Send_ZIP_ZIP", New Object() {Username, Password, Data}, Me.Send_ZIP_ZIPOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The decoded reply bytes stay inside the results array until a handler reads Result.
    ''' </summary>
    Private Sub OnSend_ZIP_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.Send_ZIP_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Send_ZIP_ZIPCompletedEventArgs.Result returns the decoded array. The base64 text
            ' itself is never exposed.
            RaiseEvent Send_ZIP_ZIPCompleted(Me, New Send_ZIP_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Report of sent messages, selected by a string in Data and returned as a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' The string in Data is sent as text. This client does not interpret it, so any selection
        ' syntax is defined only by the server.
        Dim results() As Object = Me.Invoke("Sent_STR_DS", New Object() {Username, Password, Data})
        ' A DataSet with no tables and Nothing are different outcomes. Only the second makes the
        ' caller's Tables access fail.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Sent_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        ' Nothing becomes UserState. Handlers that switch on UserState need the four-argument form
        ' to tell calls apart.
        Me.Sent_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Sent_STR_DSOperationCompleted Is Nothing) Then
            Me.Sent_STR_DSOperationCompleted = AddressOf Me.OnSent_STR_DSOperationCompleted
        End If
        ' The action name string and the callback slot must both belong to Sent_STR_DS. Mixing
        ' them would route a completion to another operation's event.
        Me.InvokeAsync("Sent_STR_DS", New Object() {Username, Password, Data}, Me.Sent_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnSent_STR_DSOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the finished Sent_STR_DS call leaves no trace. Its result and any
        ' fault are discarded.
        If (Not (Me.Sent_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Sent_STR_DSCompleted(Me, New Sent_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same selection as Sent_STR_DS, with the report returned as a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Username and Password travel as ordinary elements in the body. They are readable on the
        ' wire unless Url uses https.
        Dim results() As Object = Me.Invoke("Sent_STR_STR", New Object() {Username, Password, Data})
        ' CType throws InvalidCastException if results(0) holds anything other than a String or
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Sent_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Sent_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Sent_STR_STROperationCompleted Is Nothing) Then
            Me.Sent_STR_STROperationCompleted = AddressOf Me.OnSent_STR_STROperationCompleted
        End If
        ' Three arguments are packed in order. The number must equal the parameter count of
        ' Sent_STR_STR, or the base class rejects the call.
        Me.InvokeAsync("Sent_STR_STR", New Object() {Username, Password, Data}, Me.Sent_STR_STROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles every Sent_STR_STR completion for this instance. The delegate that points here is
    ''' created once and kept in its slot.
    ''' </summary>
    Private Sub OnSent_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Sent_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Sent_STR_STRCompleted(Me, New Sent_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Selection is passed as a DataSet, with its schema sent along, and the report comes back
    ''' as a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' Same DataSet handling as Send_DS_STR. The schema travels along, so the server sees the
        ' caller's table and column names.
        Dim results() As Object = Me.Invoke("Sent_DS_STR", New Object() {Username, Password, Data})
        ' Returns whatever string the server sent. An empty reply is "", not Nothing, whenever the
        ' element is present.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Sent_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Sent_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Sent_DS_STROperationCompleted Is Nothing) Then
            Me.Sent_DS_STROperationCompleted = AddressOf Me.OnSent_DS_STROperationCompleted
        End If
        ' The DataSet is read later, when the request body is written. Keep it unchanged until
        ' Sent_DS_STRCompleted fires.
        Me.InvokeAsync("Sent_DS_STR", New Object() {Username, Password, Data}, Me.Sent_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnSent_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Sent_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the raw completion. No data conversion happens here.
            RaiseEvent Sent_DS_STRCompleted(Me, New Sent_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Selection and report are both DataSets.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' Both directions carry schema and rows. A large DataSet therefore costs roughly twice
        ' over: once going out and once coming back.
        Dim results() As Object = Me.Invoke("Sent_DS_DS", New Object() {Username, Password, Data})
        ' Returns a new DataSet even when the server echoes the input. It is never the same object
        ' as Data.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Sent_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Sent_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Sent_DS_DSOperationCompleted Is Nothing) Then
            Me.Sent_DS_DSOperationCompleted = AddressOf Me.OnSent_DS_DSOperationCompleted
        End If
        ' Uses the Sent_DS_DS slot, which is separate from the one Reply_DS_DS uses, although the
        ' signatures are identical.
        Me.InvokeAsync("Sent_DS_DS", New Object() {Username, Password, Data}, Me.Sent_DS_DSOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Only raises the event. Any merging of the returned DataSet into local data belongs in the
    ''' handler.
    ''' </summary>
    Private Sub OnSent_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Sent_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Sent_DS_DSCompleted(Me, New Sent_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Selection as a string, report returned as base64-decoded bytes. Following the base64
    ''' rule at Send_ZIP_ZIP, a 4,000-character element decodes to 3,000 bytes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Decoding runs the base64 rule backwards. Eight characters ending in one "=" decode to 2
        ' × 3 − 1 = 5 bytes.
        Dim results() As Object = Me.Invoke("Sent_STR_ZIP", New Object() {Username, Password, Data})
        ' Nothing when the response element is missing. Callers that read .Length must check
        ' for Nothing first.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub Sent_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        ' Forwards to the overload below with a userState of Nothing.
        Me.Sent_STR_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Sent_STR_ZIPOperationCompleted Is Nothing) Then
            Me.Sent_STR_ZIPOperationCompleted = AddressOf Me.OnSent_STR_ZIPOperationCompleted
        End If
        ' The byte reply is decoded on the thread that reads the response, before the callback is
        ' posted back.
        Me.InvokeAsync("Sent_STR_ZIP", New Object() {Username, Password, Data}, Me.Sent_STR_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnSent_STR_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.Sent_STR_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sent_STR_ZIPCompletedEventArgs returns Byte() from Result. The handler receives
            ' bytes, not text.
            RaiseEvent Sent_STR_ZIPCompleted(Me, New Sent_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Selection as a DataSet, report returned as bytes. Combines the DataSet rule of
    ''' Send_DS_STR with the byte rule of Sent_STR_ZIP.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Sent_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The request carries a DataSet and the reply carries base64 text. The request size is
        ' driven by schema and rows, the reply size by the byte rule.
        Dim results() As Object = Me.Invoke("Sent_DS_ZIP", New Object() {Username, Password, Data})
        ' A zero-length array and Nothing both mean no bytes, but only Nothing throws on .Length.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub Sent_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Sent_DS_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Sent_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Sent_DS_ZIPOperationCompleted Is Nothing) Then
            Me.Sent_DS_ZIPOperationCompleted = AddressOf Me.OnSent_DS_ZIPOperationCompleted
        End If
        ' The DataSet reference sits in the argument array until the request is written. The
        ' caller should not dispose or edit it before then.
        Me.InvokeAsync("Sent_DS_ZIP", New Object() {Username, Password, Data}, Me.Sent_DS_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnSent_DS_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.Sent_DS_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error are copied through. A handler should check both before reading
            ' Result.
            RaiseEvent Sent_DS_ZIPCompleted(Me, New Sent_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report, selected by a string and returned as a DataSet. Sent messages and replies
    ''' use separate SOAP actions, so a request sent to one is never answered by the other.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Sends to the Reply_STR_DS action. The Data string format expected here is defined by the
        ' server, not by this client.
        Dim results() As Object = Me.Invoke("Reply_STR_DS", New Object() {Username, Password, Data})
        ' Same ownership as the other DataSet results: the caller owns the returned object.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Reply_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Reply_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Reply_STR_DSOperationCompleted Is Nothing) Then
            Me.Reply_STR_DSOperationCompleted = AddressOf Me.OnReply_STR_DSOperationCompleted
        End If
        ' Returns at once. The reply DataSet arrives in Reply_STR_DSCompleted.
        Me.InvokeAsync("Reply_STR_DS", New Object() {Username, Password, Data}, Me.Reply_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured by Reply_STR_DSAsync. On a Windows Forms UI thread,
            ' handlers can update controls directly.
            RaiseEvent Reply_STR_DSCompleted(Me, New Reply_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report with a string in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Blocking call. A slow server holds the calling thread until a reply arrives or Timeout
        ' expires.
        Dim results() As Object = Me.Invoke("Reply_STR_STR", New Object() {Username, Password, Data})
        ' Returns the text as the server sent it, with XML escaping already undone by the
        ' deserializer.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Reply_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Reply_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Reply_STR_STROperationCompleted Is Nothing) Then
            Me.Reply_STR_STROperationCompleted = AddressOf Me.OnReply_STR_STROperationCompleted
        End If
        ' Each call builds its own argument array. Two overlapping Reply_STR_STR calls cannot
        ' overwrite each other's Data.
        Me.InvokeAsync("Reply_STR_STR", New Object() {Username, Password, Data}, Me.Reply_STR_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string result is cast only when a handler reads Result.
            RaiseEvent Reply_STR_STRCompleted(Me, New Reply_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report with a DataSet in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' The DataSet's schema goes out with it. Renaming a column on the client changes the
        ' element names the server receives.
        Dim results() As Object = Me.Invoke("Reply_DS_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Reply_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Reply_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Reply_DS_STROperationCompleted Is Nothing) Then
            Me.Reply_DS_STROperationCompleted = AddressOf Me.OnReply_DS_STROperationCompleted
        End If
        ' Asynchronous form with a DataSet. Leave Data untouched until the completion event fires.
        Me.InvokeAsync("Reply_DS_STR", New Object() {Username, Password, Data}, Me.Reply_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reply_DS_STRCompleted(Me, New Reply_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report with a DataSet in and a DataSet out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' Round trip of DataSets. The reply is deserialized into a fresh DataSet, whatever the
        ' input looked like.
        Dim results() As Object = Me.Invoke("Reply_DS_DS", New Object() {Username, Password, Data})
        ' An InvalidCastException here means the response element held something other than a
        ' DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Reply_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Reply_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Reply_DS_DSOperationCompleted Is Nothing) Then
            Me.Reply_DS_DSOperationCompleted = AddressOf Me.OnReply_DS_DSOperationCompleted
        End If
        ' Uses its own slot, so a Reply_DS_DS completion never raises a Sent or ShortCode event.
        Me.InvokeAsync("Reply_DS_DS", New Object() {Username, Password, Data}, Me.Reply_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Reply_DS_DSCompleted(Me, New Reply_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report with a string in and bytes out, following the same base64 size rule as
    ''' Sent_STR_ZIP.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Text in, bytes out. A 6,000-character base64 reply with no padding decodes to 4,500
        ' bytes.
        Dim results() As Object = Me.Invoke("Reply_STR_ZIP", New Object() {Username, Password, Data})
        ' The returned array is owned by the caller. Later calls never reuse or overwrite it.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub Reply_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Reply_STR_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Reply_STR_ZIPOperationCompleted Is Nothing) Then
            Me.Reply_STR_ZIPOperationCompleted = AddressOf Me.OnReply_STR_ZIPOperationCompleted
        End If
        ' The byte reply will be delivered through Reply_STR_ZIPCompleted. Nothing is returned
        ' from this Sub.
        Me.InvokeAsync("Reply_STR_ZIP", New Object() {Username, Password, Data}, Me.Reply_STR_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_STR_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_STR_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reply_STR_ZIPCompletedEventArgs keeps the results array. Reading Result twice
            ' returns the same array object both times.
            RaiseEvent Reply_STR_ZIPCompleted(Me, New Reply_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reply report with a DataSet in and bytes out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Reply_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' DataSet in, base64 bytes out. It combines the request rule of Send_DS_STR with the byte
        ' reply rule of Reply_STR_ZIP.
        Dim results() As Object = Me.Invoke("Reply_DS_ZIP", New Object() {Username, Password, Data})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub Reply_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Reply_DS_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Reply_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Reply_DS_ZIPOperationCompleted Is Nothing) Then
            Me.Reply_DS_ZIPOperationCompleted = AddressOf Me.OnReply_DS_ZIPOperationCompleted
        End If
        ' Last Reply form. All six Reply async calls share this pattern and differ only in their
        ' action name, slot and argument types.
        Me.InvokeAsync("Reply_DS_ZIP", New Object() {Username, Password, Data}, Me.Reply_DS_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnReply_DS_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.Reply_DS_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when Reply_DS_ZIPCompleted has a subscriber. An unobserved failure of
            ' this call is lost.
            RaiseEvent Reply_DS_ZIPCompleted(Me, New Reply_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short code operation with a string in and a DataSet out. The plain ShortCode,
    ''' ShortCode_Update and ShortCode_Get families are separate actions on the server, even
    ''' though their signatures match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Plain ShortCode action with a text Data. Its SOAPAction differs from
        ' ShortCode_Update_STR_DS and ShortCode_Get_STR_DS only in the family part.
        Dim results() As Object = Me.Invoke("ShortCode_STR_DS", New Object() {Username, Password, Data})
        ' Returns Nothing when the server sends no DataSet element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_STR_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_STR_DSOperationCompleted = AddressOf Me.OnShortCode_STR_DSOperationCompleted
        End If
        ' The first call binds OnShortCode_STR_DSOperationCompleted. Every later call reuses that
        ' binding.
        Me.InvokeAsync("ShortCode_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler reading Result after a fault gets a TargetInvocationException, with the
            ' fault as its InnerException.
            RaiseEvent ShortCode_STR_DSCompleted(Me, New ShortCode_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode with a string in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Text both ways. Any structure in the reply string is defined by the server, not parsed
        ' here.
        Dim results() As Object = Me.Invoke("ShortCode_STR_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_STR_STROperationCompleted Is Nothing) Then
            Me.ShortCode_STR_STROperationCompleted = AddressOf Me.OnShortCode_STR_STROperationCompleted
        End If
        ' A call that Timeout ends reports through ShortCode_STR_STRCompleted with Error set,
        ' rather than throwing here.
        Me.InvokeAsync("ShortCode_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_STR_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_STR_STRCompleted(Me, New ShortCode_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode with a DataSet in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' DataSet in, text out, on the plain ShortCode action.
        Dim results() As Object = Me.Invoke("ShortCode_DS_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_DS_STROperationCompleted Is Nothing) Then
            Me.ShortCode_DS_STROperationCompleted = AddressOf Me.OnShortCode_DS_STROperationCompleted
        End If
        ' The DataSet is serialized when the request is written. Until ShortCode_DS_STRCompleted
        ' fires, edits can leak into the request.
        Me.InvokeAsync("ShortCode_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_DS_STRCompleted(Me, New ShortCode_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode with a DataSet in and a DataSet out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' DataSet both ways on the plain ShortCode action. The update and get families have their
        ' own DS_DS forms.
        Dim results() As Object = Me.Invoke("ShortCode_DS_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_DS_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_DS_DSOperationCompleted = AddressOf Me.OnShortCode_DS_DSOperationCompleted
        End If
        ' Separate slot from ShortCode_Update_DS_DS and ShortCode_Get_DS_DS, which share its exact
        ' signature.
        Me.InvokeAsync("ShortCode_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_DS_DSCompleted(Me, New ShortCode_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Update with a string in and a DataSet out. It uses its own SOAPAction, so
    ''' picking the wrong family sends the request to a different server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Update_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Goes to the ShortCode_Update action. Calling ShortCode_STR_DS with the same Data reaches
        ' a different server operation.
        Dim results() As Object = Me.Invoke("ShortCode_Update_STR_DS", New Object() {Username, Password, Data})
        ' The returned DataSet reflects whatever the server put in its reply. This client does not
        ' re-read or merge anything.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_Update_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_Update_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Update_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_Update_STR_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_Update_STR_DSOperationCompleted = AddressOf Me.OnShortCode_Update_STR_DSOperationCompleted
        End If
        ' Nothing about the update is applied locally. The only outcome is the completion event
        ' with the server's DataSet.
        Me.InvokeAsync("ShortCode_Update_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_Update_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Update_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Update_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the raw completion into the ShortCode_Update_STR_DS args type. The fields are
            ' not examined here.
            RaiseEvent ShortCode_Update_STR_DSCompleted(Me, New ShortCode_Update_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Update with a string in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Update_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Update with text in and text out. An empty reply string means the server sent an empty
        ' element.
        Dim results() As Object = Me.Invoke("ShortCode_Update_STR_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_Update_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_Update_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Update_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_Update_STR_STROperationCompleted Is Nothing) Then
            Me.ShortCode_Update_STR_STROperationCompleted = AddressOf Me.OnShortCode_Update_STR_STROperationCompleted
        End If
        ' As with every async call here, a duplicate or Nothing userState makes overlapping calls
        ' impossible to match or cancel one by one.
        Me.InvokeAsync("ShortCode_Update_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_Update_STR_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Update_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Update_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Update_STR_STRCompleted(Me, New ShortCode_Update_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Update with a DataSet in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Update_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' The DataSet's schema and rows are sent together under the Data element of the update
        ' action.
        Dim results() As Object = Me.Invoke("ShortCode_Update_DS_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_Update_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_Update_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Update_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_Update_DS_STROperationCompleted Is Nothing) Then
            Me.ShortCode_Update_DS_STROperationCompleted = AddressOf Me.OnShortCode_Update_DS_STROperationCompleted
        End If
        ' Edits made to Data after this returns can still change what the update sends.
        Me.InvokeAsync("ShortCode_Update_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_Update_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Update_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Update_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Update_DS_STRCompleted(Me, New ShortCode_Update_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Update with a DataSet in and a DataSet out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Update_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' Update with a DataSet in and a DataSet out. The reply is a new object, never the one
        ' passed in.
        Dim results() As Object = Me.Invoke("ShortCode_Update_DS_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_Update_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_Update_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Update_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_Update_DS_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_Update_DS_DSOperationCompleted = AddressOf Me.OnShortCode_Update_DS_DSOperationCompleted
        End If
        ' Last ShortCode_Update form. Its slot is used by no other operation.
        Me.InvokeAsync("ShortCode_Update_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_Update_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Update_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Update_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Update_DS_DSCompleted(Me, New ShortCode_Update_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a string in and a DataSet out. It is the only short code family with
    ''' byte results, through the two ZIP forms below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Goes to the ShortCode_Get action with a text selection.
        Dim results() As Object = Me.Invoke("ShortCode_Get_STR_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_Get_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_Get_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_Get_STR_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_Get_STR_DSOperationCompleted = AddressOf Me.OnShortCode_Get_STR_DSOperationCompleted
        End If
        ' The callback fires once per call. Several pending ShortCode_Get_STR_DS calls each raise
        ' their own event.
        Me.InvokeAsync("ShortCode_Get_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with the same UserState that the caller gave ShortCode_Get_STR_DSAsync.
            RaiseEvent ShortCode_Get_STR_DSCompleted(Me, New ShortCode_Get_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a string in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Text both ways on the get action.
        Dim results() As Object = Me.Invoke("ShortCode_Get_STR_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_Get_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_Get_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_Get_STR_STROperationCompleted Is Nothing) Then
            Me.ShortCode_Get_STR_STROperationCompleted = AddressOf Me.OnShortCode_Get_STR_STROperationCompleted
        End If
        ' Returns immediately. The string reply arrives through ShortCode_Get_STR_STRCompleted.
        Me.InvokeAsync("ShortCode_Get_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Get_STR_STRCompleted(Me, New ShortCode_Get_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a DataSet in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' DataSet in, text out, on the get action.
        Dim results() As Object = Me.Invoke("ShortCode_Get_DS_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ShortCode_Get_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_Get_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_Get_DS_STROperationCompleted Is Nothing) Then
            Me.ShortCode_Get_DS_STROperationCompleted = AddressOf Me.OnShortCode_Get_DS_STROperationCompleted
        End If
        ' Leave Data unchanged until the completion event fires.
        Me.InvokeAsync("ShortCode_Get_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Get_DS_STRCompleted(Me, New ShortCode_Get_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a DataSet in and a DataSet out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' DataSet both ways on the get action.
        Dim results() As Object = Me.Invoke("ShortCode_Get_DS_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ShortCode_Get_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_Get_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_Get_DS_DSOperationCompleted Is Nothing) Then
            Me.ShortCode_Get_DS_DSOperationCompleted = AddressOf Me.OnShortCode_Get_DS_DSOperationCompleted
        End If
        ' Uses the ShortCode_Get_DS_DS slot. The slots of the other two short code families stay
        ' untouched.
        Me.InvokeAsync("ShortCode_Get_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ShortCode_Get_DS_DSCompleted(Me, New ShortCode_Get_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a string in and base64 bytes out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Text in, bytes out. One byte of payload costs four base64 characters, two of them
        ' padding.
        Dim results() As Object = Me.Invoke("ShortCode_Get_STR_ZIP", New Object() {Username, Password, Data})
        ' Nothing when the response element is missing, as in the other byte results.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ShortCode_Get_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.ShortCode_Get_STR_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.ShortCode_Get_STR_ZIPOperationCompleted Is Nothing) Then
            Me.ShortCode_Get_STR_ZIPOperationCompleted = AddressOf Me.OnShortCode_Get_STR_ZIPOperationCompleted
        End If
        ' Decoding happens before the callback is posted, so the handler receives finished bytes.
        Me.InvokeAsync("ShortCode_Get_STR_ZIP", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_STR_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_STR_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Result returns the decoded Byte(). It is Nothing when the reply element was absent.
            RaiseEvent ShortCode_Get_STR_ZIPCompleted(Me, New ShortCode_Get_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ShortCode_Get with a DataSet in and base64 bytes out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ShortCode_Get_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' DataSet in, bytes out, on the get action.
        Dim results() As Object = Me.Invoke("ShortCode_Get_DS_ZIP", New Object() {Username, Password, Data})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ShortCode_Get_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.ShortCode_Get_DS_ZIPAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub ShortCode_Get_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.ShortCode_Get_DS_ZIPOperationCompleted Is Nothing) Then
            Me.ShortCode_Get_DS_ZIPOperationCompleted = AddressOf Me.OnShortCode_Get_DS_ZIPOperationCompleted
        End If
        ' The last byte-returning async call in the class.
        Me.InvokeAsync("ShortCode_Get_DS_ZIP", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_ZIPOperationCompleted, userState)
    End Sub
    
    Private Sub OnShortCode_Get_DS_ZIPOperationCompleted(ByVal arg As Object)
        If (Not (Me.ShortCode_Get_DS_ZIPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler that writes Result to disk should check for Nothing first, as with the
            ' other byte results.
            RaiseEvent ShortCode_Get_DS_ZIPCompleted(Me, New ShortCode_Get_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Group listing with a string in and a DataSet out. There is no ZIP form for this family.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Groups_List_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
        ' Text selection in, DataSet of groups out.
        Dim results() As Object = Me.Invoke("Groups_List_STR_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Groups_List_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Groups_List_STR_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Groups_List_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Groups_List_STR_DSOperationCompleted Is Nothing) Then
            Me.Groups_List_STR_DSOperationCompleted = AddressOf Me.OnGroups_List_STR_DSOperationCompleted
        End If
        ' Completion is reported only through Groups_List_STR_DSCompleted.
        Me.InvokeAsync("Groups_List_STR_DS", New Object() {Username, Password, Data}, Me.Groups_List_STR_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnGroups_List_STR_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Groups_List_STR_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds Groups_List_STR_DSCompletedEventArgs, whose Result is a DataSet.
            RaiseEvent Groups_List_STR_DSCompleted(Me, New Groups_List_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Group listing with a string in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Groups_List_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
        ' Text both ways on the group listing action.
        Dim results() As Object = Me.Invoke("Groups_List_STR_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Groups_List_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
        Me.Groups_List_STR_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Groups_List_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
        If (Me.Groups_List_STR_STROperationCompleted Is Nothing) Then
            Me.Groups_List_STR_STROperationCompleted = AddressOf Me.OnGroups_List_STR_STROperationCompleted
        End If
        ' Pass a distinct userState to run two listings at once and match their replies.
        Me.InvokeAsync("Groups_List_STR_STR", New Object() {Username, Password, Data}, Me.Groups_List_STR_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnGroups_List_STR_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Groups_List_STR_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Groups_List_STR_STRCompleted(Me, New Groups_List_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Group listing with a DataSet in and a string out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Groups_List_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
        ' DataSet in, text out, on the group listing action.
        Dim results() As Object = Me.Invoke("Groups_List_DS_STR", New Object() {Username, Password, Data})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Groups_List_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Groups_List_DS_STRAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Groups_List_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Groups_List_DS_STROperationCompleted Is Nothing) Then
            Me.Groups_List_DS_STROperationCompleted = AddressOf Me.OnGroups_List_DS_STROperationCompleted
        End If
        ' The DataSet is read when the request is written, not at this call.
        Me.InvokeAsync("Groups_List_DS_STR", New Object() {Username, Password, Data}, Me.Groups_List_DS_STROperationCompleted, userState)
    End Sub
    
    Private Sub OnGroups_List_DS_STROperationCompleted(ByVal arg As Object)
        If (Not (Me.Groups_List_DS_STRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Groups_List_DS_STRCompleted(Me, New Groups_List_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Group listing with a DataSet in and a DataSet out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Groups_List_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
        ' DataSet both ways, the last operation in the class.
        Dim results() As Object = Me.Invoke("Groups_List_DS_DS", New Object() {Username, Password, Data})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub Groups_List_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
        Me.Groups_List_DS_DSAsync(Username, Password, Data, Nothing)
    End Sub
    
    Public Overloads Sub Groups_List_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
        If (Me.Groups_List_DS_DSOperationCompleted Is Nothing) Then
            Me.Groups_List_DS_DSOperationCompleted = AddressOf Me.OnGroups_List_DS_DSOperationCompleted
        End If
        ' The last async form. Its slot, callback and event complete the 37 triples.
        Me.InvokeAsync("Groups_List_DS_DS", New Object() {Username, Password, Data}, Me.Groups_List_DS_DSOperationCompleted, userState)
    End Sub
    
    Private Sub OnGroups_List_DS_DSOperationCompleted(ByVal arg As Object)
        If (Not (Me.Groups_List_DS_DSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last callback in the class. It follows the same guard-then-raise pattern as
            ' every callback above.
            RaiseEvent Groups_List_DS_DSCompleted(Me, New Groups_List_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base method is Protected, and this makes it callable from outside. Only a pending
    ''' call started with the same userState object is cancelled. Its Completed event still
    ''' fires, with Cancelled set to True. Blocking calls cannot be cancelled through this
    ''' method.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Only forwards. Looking up the pending call and aborting its request both happen in the
        ' base class.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an address counts as local for the credential rules. It qualifies only with
    ''' the host name localhost and a port of 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' Nothing and String.Empty itself count as not local without being parsed.
            Return false
        End If
        ' New Uri throws UriFormatException for a relative or malformed string. That exception
        ' escapes to the constructor or the Url setter that called this function.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' An address with no explicit port reports the scheme default, 80 for http and 443 for
        ' https, so it never passes the 1024 test.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        ' Every other parsed address falls through to here, including any host other than
        ' localhost.
        Return false
    End Function
End Class

''' <summary>
''' Handlers of Credits_STRCompleted take this shape. sender is the API instance that raised the
''' event, because the callback passes Me.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Credits_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Credits_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Credits_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Invoke results array. Credits_STR has no out parameters, so only index 0 is ever
    ''' read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly, in practice the API callbacks, builds these args.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base stores the fault, the cancel flag and the state. Handlers read them as Error,
        ' Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        ' Keeps a reference to the array. No copy is made.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Evaluated on every read. A handler that only checks Error never triggers the cast below.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before results(0) is touched. A handler reading Result after a fault gets the
            ' wrapped fault, whatever results holds.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through unchanged when the response had no result element.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Credits_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Credits_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Credits_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the other args classes. Index 0 holds the DataSet returned by Credits_DS.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same DataSet object on every read, so changes made by one handler are seen by
    ''' the next.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' After CancelAsync, reading Result throws InvalidOperationException. Check
            ' e.Cancelled first to avoid it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Send_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Send_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Send_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Filled from InvokeCompletedEventArgs.Results by OnSend_STR_DSOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On a server fault the exception reaches the handler as a TargetInvocationException,
            ' with the SoapException inside.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Send_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Send_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Send_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only read through Result. There is no other accessor for the raw array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Strings cannot be changed, so several handlers reading this see the same text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Send_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Send_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Send_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-element use of the results array, as in every args class here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Error and Cancelled are both checked before the cast, in that order.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Send_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Send_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Send_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three completion facts up to AsyncCompletedEventArgs before storing the
        ' results.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet belongs to the handlers. Nothing else in this class keeps or reuses it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Send_ZIP_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Send_ZIP_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Send_ZIP_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the decoded Byte() reply of Send_ZIP_ZIP.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The same array object comes back on each read. Editing it in one handler changes
            ' what later readers see.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored as delivered by OnSent_STR_DSOperationCompleted.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Converts a failed or cancelled call into an exception at the point of reading
            ' Result, not at the point of raising the event.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String result. Nothing means the reply carried no result element.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' On success this call does nothing and the cast proceeds.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast on each read. Reading Result twice performs two casts but returns the same
            ' DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_STR_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Sent_STR_ZIP reply, already decoded from base64.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Byte() or Nothing. A handler should check for Nothing before using Length.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Sent_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Sent_DS_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            ' Checks the fault first, so a failed Sent_DS_ZIP call never yields a partial array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply_STR_DS args keep the whole results array but expose only its first element.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled Reply_STR_DS call makes this throw InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the server's reply text, with XML escaping already undone.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result after a transport failure throws a TargetInvocationException wrapping
            ' the WebException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The handler owns the returned DataSet. Disposing it affects no later call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_STR_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The same byte array on every read of this Result.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Reply_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Reply_DS_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Handlers that only log Error can skip Result, and this cast never runs.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Args for plain ShortCode_STR_DS. The update and get families use their own classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for faults and cancellations. On success it returns without effect.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String result of plain ShortCode_STR_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing when ShortCode_DS_STR's reply had no result element.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet result of the plain ShortCode DS form.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Update_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Update_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Args for ShortCode_Update_STR_DS, built only by its callback.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed update surfaces here, when the handler reads Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Update_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Update_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text reply of ShortCode_Update_STR_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Update_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Update_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text reply of ShortCode_Update_DS_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Update_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Update_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet reply of the last update form.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Args for ShortCode_Get_STR_DS.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Check Cancelled before reading, or this throws for a cancelled get.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text reply of ShortCode_Get_STR_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text reply of ShortCode_Get_DS_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet reply of ShortCode_Get_DS_DS.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_STR_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the decoded bytes of ShortCode_Get_STR_ZIP.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Byte() or Nothing, never base64 text.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ShortCode_Get_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_ZIPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ShortCode_Get_DS_ZIPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' The byte reply of ShortCode_Get_DS_ZIP, shared by every handler that reads it.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Groups_List_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_STR_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Groups_List_STR_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Args for Groups_List_STR_DS.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' DataSet of groups, or Nothing if the reply had no result element.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Groups_List_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_STR_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Groups_List_STR_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text listing from Groups_List_STR_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Groups_List_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_DS_STRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Groups_List_DS_STRCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text listing from Groups_List_DS_STR.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub Groups_List_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_DS_DSCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Groups_List_DS_DSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Args for Groups_List_DS_DS, the last args class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast on read, after the fault and cancel check, like every Result in this file.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
