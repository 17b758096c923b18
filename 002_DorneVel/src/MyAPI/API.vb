Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MyAPI
    
    ''' <summary>
    ''' The binding name and namespace must match the service description. The namespace must also
    ''' agree with the RequestNamespace and ResponseNamespace on every method, or the server will
    ''' not recognise the operations. DebuggerStepThrough makes the debugger step over all members
    ''' of this class. Set breakpoints in the calling code instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="APISoap", [Namespace]:="http://www.albemex.com/api5")>  _
    Public Class API
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field caches one completion delegate, built on the first async call of its
        ''' operation and reused afterwards. There is one field per operation so that each result is
        ''' routed to its own event.
        ''' </summary>
        Private Credits_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled on the first call to the userState overload of Credits_DSAsync, which the shorter
        ''' overload forwards to. From then on it points at OnCredits_DSOperationCompleted. It stays
        ''' Nothing if only the blocking Credits_DS is ever used.
        ''' </summary>
        Private Credits_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for Send_STR_DSAsync. Nothing in this class clears it, so once built the delegate
        ''' lives as long as this API instance.
        ''' </summary>
        Private Send_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for Send_STR_STRAsync. That method reads it on every call and writes it only while
        ''' it is still Nothing.
        ''' </summary>
        Private Send_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Send_DS_STR calls. The handler it points at raises
        ''' Send_DS_STRCompleted and no other event.
        ''' </summary>
        Private Send_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every Send_DS_DSAsync call hands this delegate to InvokeAsync. All pending Send_DS_DS
        ''' calls therefore finish through this one delegate and can be told apart only by
        ''' userState.
        ''' </summary>
        Private Send_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Send_ZIP_ZIPAsync, the one operation here whose request data and
        ''' reply are both byte arrays.
        ''' </summary>
        Private Send_ZIP_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Sent_STR_DSAsync. It is a separate field from the Send_STR_DS
        ''' one, so the two operations never deliver into each other's event, even though their wire
        ''' shapes match.
        ''' </summary>
        Private Sent_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Sent_STR_STRAsync, built lazily in the same way as the others.
        ''' </summary>
        Private Sent_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnSent_DS_STROperationCompleted once Sent_DS_STRAsync has run.
        ''' </summary>
        Private Sent_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Sent_DS_DSAsync. It is Nothing until that method has been called
        ''' at least once.
        ''' </summary>
        Private Sent_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Sent_STR_ZIPAsync, the form with a String request and a
        ''' byte-array reply.
        ''' </summary>
        Private Sent_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Sent_DS_ZIPAsync, the form with a DataSet request and a
        ''' byte-array reply.
        ''' </summary>
        Private Sent_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Reply_STR_DSAsync. The Reply group keeps the same
        ''' one-field-per-operation rule as the Send and Sent groups.
        ''' </summary>
        Private Reply_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnReply_STR_STROperationCompleted after the first Reply_STR_STRAsync call.
        ''' </summary>
        Private Reply_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Reply_DS_STRAsync. Its handler wraps the string reply in
        ''' Reply_DS_STRCompletedEventArgs.
        ''' </summary>
        Private Reply_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Reply_DS_DSAsync. Its handler wraps the DataSet reply in
        ''' Reply_DS_DSCompletedEventArgs.
        ''' </summary>
        Private Reply_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Reply_STR_ZIPAsync, whose reply is read as a byte array.
        ''' </summary>
        Private Reply_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Reply_DS_ZIPAsync, the DataSet-request, byte-array-reply form of
        ''' the Reply group.
        ''' </summary>
        Private Reply_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_STR_DSAsync. The ShortCode and ShortCode_Update groups
        ''' have four such fields each and ShortCode_Get has six, one per operation.
        ''' </summary>
        Private ShortCode_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_STR_STRAsync.
        ''' </summary>
        Private ShortCode_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_DS_STRAsync.
        ''' </summary>
        Private ShortCode_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_DS_DSAsync.
        ''' </summary>
        Private ShortCode_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Update_STR_DSAsync. It is kept apart from the
        ''' ShortCode_STR_DS field so each operation raises only its own event.
        ''' </summary>
        Private ShortCode_Update_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Update_STR_STRAsync.
        ''' </summary>
        Private ShortCode_Update_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Update_DS_STRAsync.
        ''' </summary>
        Private ShortCode_Update_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Update_DS_DSAsync.
        ''' </summary>
        Private ShortCode_Update_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_STR_DSAsync.
        ''' </summary>
        Private ShortCode_Get_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_STR_STRAsync.
        ''' </summary>
        Private ShortCode_Get_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_DS_STRAsync.
        ''' </summary>
        Private ShortCode_Get_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_DS_DSAsync.
        ''' </summary>
        Private ShortCode_Get_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_STR_ZIPAsync. ShortCode_Get is the only ShortCode
        ''' group with byte-array replies.
        ''' </summary>
        Private ShortCode_Get_STR_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ShortCode_Get_DS_ZIPAsync.
        ''' </summary>
        Private ShortCode_Get_DS_ZIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Groups_List_STR_DSAsync. The Groups_List group has four
        ''' operations and no byte-array form.
        ''' </summary>
        Private Groups_List_STR_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Groups_List_STR_STRAsync.
        ''' </summary>
        Private Groups_List_STR_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Groups_List_DS_STRAsync.
        ''' </summary>
        Private Groups_List_DS_STROperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for Groups_List_DS_DSAsync, the last of the per-operation caches.
        ''' </summary>
        Private Groups_List_DS_DSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While False, the Url setter may switch default credentials off. It becomes True once
        ''' UseDefaultCredentials is assigned through this class, or when the constructor's start
        ''' address is not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here. The address is set first, then the credential choice is made from
        ''' that address, and then the explicit flag is fixed. Each later step reads what the step
        ''' before it left.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs before anything else here. When the Url setter runs next,
            ' its local test on MyBase.Url therefore sees the base class's starting address, and
            ' the explicit flag is still at its default of False.
            MyBase.New
            ' The endpoint comes from the application settings entry. To aim at another host,
            ' change that setting or assign Url after construction. This assignment already runs
            ' through the shadowed Url setter.
            Me.Url = My.MySettings.Default.DorneVel_MyAPI_API
            ' Only a localhost address on port 1024 or above switches on default credentials
            ' automatically. Any other address leaves them at the base class value.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Makes every request from this instance carry the default credentials of the
                ' current security context, until something switches them off.
                Me.UseDefaultCredentials = true
                ' This line has to come after the UseDefaultCredentials assignment above. That
                ' assignment goes through the shadowed setter, which marks the choice as explicit.
                ' This line clears the mark again. If the mark stayed, a later move of Url off
                ' localhost would leave default credentials switched on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local start address counts as an explicit choice. That means the Url
                ' setter's clearing rule can never fire on this instance. Moving Url to localhost
                ' later never switches default credentials on either. Only the constructor does
                ' that.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This is Shadows, not Overrides. Only code holding the object as API runs this setter.
        ''' Setting Url through a base-typed reference goes straight to the base property and skips
        ''' the credential rule.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class. It returns the same value whether the
                ' address was last set through this property or through a base-typed reference.
                Return MyBase.Url
            End Get
            Set
                ' This test reads MyBase.Url, the address still in force, so it must stay ahead of
                ' the assignment below. Default credentials are switched off only on a move from a
                ' local address to a non-local one, and only while nobody has assigned
                ' UseDefaultCredentials. Every other move leaves them as they are. AndAlso stops
                ' early, so the new value is parsed only when both earlier conditions hold. A
                ' malformed new address throws here in that case and is stored unchecked
                ' otherwise.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit flag stays False.
                    ' Going through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored with no check of its own. Example: the current address is
                ' localhost on port 8080 and the flag is False. Assigning an outside host first
                ' switches default credentials off, then stores the address. Assigning localhost
                ' on port 9090 instead changes only the address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is Shadows as well. Assigning through a base-typed reference changes the
        ''' credentials without setting the explicit flag. The Url setter can then still switch them
        ''' off later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value. The constructor and the Url setter can both change that
                ' value without going through the setter below.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writes the base property before the flag is set. The Url setter writes this same
                ' base property directly, and that is how it changes credentials without marking
                ' them as explicit.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as explicit, even False or the value already set. From
                ' then on, Url changes never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' The completed events are raised only for the async forms; the blocking forms return or
        ''' throw instead. An event runs on the synchronization context that was current when the
        ''' call started, which is the UI thread under Windows Forms. Starting a call from a thread
        ''' with no context delivers the event on a pool thread.
        ''' </summary>
        Public Event Credits_STRCompleted As Credits_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised only by OnCredits_DSOperationCompleted. A handler attached after a reply has been
        ''' processed does not receive that reply, because listeners are checked at completion time.
        ''' </summary>
        Public Event Credits_DSCompleted As Credits_DSCompletedEventHandler
        
        ''' <summary>
        ''' Its args expose the reply as a DataSet through Result. Reading Result rethrows any
        ''' failure of the call.
        ''' </summary>
        Public Event Send_STR_DSCompleted As Send_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised once for each finished Send_STR_STRAsync call while a handler is attached.
        ''' </summary>
        Public Event Send_STR_STRCompleted As Send_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the order they were attached. One that throws stops the handlers after
        ''' it for that call.
        ''' </summary>
        Public Event Send_DS_STRCompleted As Send_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' The DataSet in its args is the object read from the response, not the one that was sent.
        ''' </summary>
        Public Event Send_DS_DSCompleted As Send_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Its args expose the reply as a byte array through Result.
        ''' </summary>
        Public Event Send_ZIP_ZIPCompleted As Send_ZIP_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Send_STR_DSCompleted. A handler on one of the two never sees results of
        ''' the other.
        ''' </summary>
        Public Event Sent_STR_DSCompleted As Sent_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Sent_STR_STR reply as a String in Result.
        ''' </summary>
        Public Event Sent_STR_STRCompleted As Sent_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Sent_DS_STR reply as a String in Result.
        ''' </summary>
        Public Event Sent_DS_STRCompleted As Sent_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Sent_DS_DS reply as a DataSet in Result.
        ''' </summary>
        Public Event Sent_DS_DSCompleted As Sent_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Sent_STR_ZIP reply as a byte array in Result.
        ''' </summary>
        Public Event Sent_STR_ZIPCompleted As Sent_STR_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Carries the Sent_DS_ZIP reply as a byte array in Result.
        ''' </summary>
        Public Event Sent_DS_ZIPCompleted As Sent_DS_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_STR_DSAsync calls, never for the blocking Reply_STR_DS.
        ''' </summary>
        Public Event Reply_STR_DSCompleted As Reply_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_STR_STRAsync calls. Its handler receives this API instance as
        ''' sender.
        ''' </summary>
        Public Event Reply_STR_STRCompleted As Reply_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_DS_STRAsync calls.
        ''' </summary>
        Public Event Reply_DS_STRCompleted As Reply_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_DS_DSAsync calls.
        ''' </summary>
        Public Event Reply_DS_DSCompleted As Reply_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_STR_ZIPAsync calls. Result gives the decoded bytes, not the base64
        ''' text.
        ''' </summary>
        Public Event Reply_STR_ZIPCompleted As Reply_STR_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Raised only for Reply_DS_ZIPAsync calls. Result gives the decoded bytes.
        ''' </summary>
        Public Event Reply_DS_ZIPCompleted As Reply_DS_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' The first of the ShortCode events. Each ShortCode, ShortCode_Update and ShortCode_Get
        ''' operation has its own event.
        ''' </summary>
        Public Event ShortCode_STR_DSCompleted As ShortCode_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_STR_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_STR_STRCompleted As ShortCode_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_DS_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_DS_STRCompleted As ShortCode_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_DS_DSAsync calls only.
        ''' </summary>
        Public Event ShortCode_DS_DSCompleted As ShortCode_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Update_STR_DSAsync calls only.
        ''' </summary>
        Public Event ShortCode_Update_STR_DSCompleted As ShortCode_Update_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Update_STR_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_Update_STR_STRCompleted As ShortCode_Update_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Update_DS_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_Update_DS_STRCompleted As ShortCode_Update_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Update_DS_DSAsync calls only.
        ''' </summary>
        Public Event ShortCode_Update_DS_DSCompleted As ShortCode_Update_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_STR_DSAsync calls only.
        ''' </summary>
        Public Event ShortCode_Get_STR_DSCompleted As ShortCode_Get_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_STR_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_Get_STR_STRCompleted As ShortCode_Get_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_DS_STRAsync calls only.
        ''' </summary>
        Public Event ShortCode_Get_DS_STRCompleted As ShortCode_Get_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_DS_DSAsync calls only.
        ''' </summary>
        Public Event ShortCode_Get_DS_DSCompleted As ShortCode_Get_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_STR_ZIPAsync calls. Result gives a byte array.
        ''' </summary>
        Public Event ShortCode_Get_STR_ZIPCompleted As ShortCode_Get_STR_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ShortCode_Get_DS_ZIPAsync calls. Result gives a byte array.
        ''' </summary>
        Public Event ShortCode_Get_DS_ZIPCompleted As ShortCode_Get_DS_ZIPCompletedEventHandler
        
        ''' <summary>
        ''' Raised for Groups_List_STR_DSAsync calls only.
        ''' </summary>
        Public Event Groups_List_STR_DSCompleted As Groups_List_STR_DSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for Groups_List_STR_STRAsync calls only.
        ''' </summary>
        Public Event Groups_List_STR_STRCompleted As Groups_List_STR_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for Groups_List_DS_STRAsync calls only.
        ''' </summary>
        Public Event Groups_List_DS_STRCompleted As Groups_List_DS_STRCompletedEventHandler
        
        ''' <summary>
        ''' Raised for Groups_List_DS_DSAsync calls only. It is the last of the completed events.
        ''' </summary>
        Public Event Groups_List_DS_DSCompleted As Groups_List_DS_DSCompletedEventHandler
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header and names the operation to the
        ''' server. Wrapped literal style puts the parameters inside one element named after the
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Credits_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Credits_STR(ByVal Username As String, ByVal Password As String) As String
            ' Invoke looks up this function by the name string and serialises it using its
            ' SoapDocumentMethodAttribute, so the string and the function name must change
            ' together. The array order must match the parameter order. The parameter names become
            ' the element names on the wire, so renaming Username or Password changes the request
            ' the server receives. Server faults surface as SoapException and transport failures
            ' as WebException, both thrown to the caller.
            Dim results() As Object = Me.Invoke("Credits_STR", New Object() {Username, Password})
            ' The first result slot holds the single return value. With Option Strict Off, a
            ' mismatched reply type fails only at this CType.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Without a userState, Nothing is passed. The handler then cannot tell concurrent
        ''' Credits_STR calls apart, and CancelAsync has no distinct state to name one by.
        ''' </summary>
        Public Overloads Sub Credits_STRAsync(ByVal Username As String, ByVal Password As String)
            ' Forwards to the four-argument overload, so the callback cache and the InvokeAsync
            ' call live in one place for this operation.
            Me.Credits_STRAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried with the call unchanged and handed back as UserState in
        ''' Credits_STRCompleted. It is also the value CancelAsync matches against.
        ''' </summary>
        Public Overloads Sub Credits_STRAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            ' This null check is not locked. Two threads starting at once may both assign, and
            ' both delegates point to the same method.
            If (Me.Credits_STROperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so each call's completed event is
                ' raised on the API object that started it.
                Me.Credits_STROperationCompleted = AddressOf Me.OnCredits_STROperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives later through the cached callback.
            Me.InvokeAsync("Credits_STR", New Object() {Username, Password}, Me.Credits_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once the request has finished, failed or been cancelled. It
        ''' passes its InvokeCompletedEventArgs as a plain Object, because SendOrPostCallback takes
        ''' a single Object parameter.
        ''' </summary>
        Private Sub OnCredits_STROperationCompleted(ByVal arg As Object)
            ' Credits_STRCompletedEvent is the hidden field Visual Basic creates for the
            ' Credits_STRCompleted event. It is Nothing while no handler is attached. In that case
            ' the finished call's result, any error and the cancelled state are all dropped.
            If (Not (Me.Credits_STRCompletedEvent) Is Nothing) Then
                ' This callback is only ever handed to InvokeAsync, so arg is always
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged. The Results array is
                ' wrapped in the args type for this operation.
                RaiseEvent Credits_STRCompleted(Me, New Credits_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends the same two-element request as Credits_STR. Only the reading of the reply
        ''' differs, so a server result that is not a DataSet fails at the cast below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Credits_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Credits_DS(ByVal Username As String, ByVal Password As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply is parsed or an exception is
            ' thrown. It waits at most the base class Timeout, which is 100000 milliseconds unless
            ' changed, so a UI thread calling this stays blocked for that long.
            Dim results() As Object = Me.Invoke("Credits_DS", New Object() {Username, Password})
            ' If the reply carries no DataSet, results(0) can be Nothing. CType then returns
            ' Nothing without throwing, so callers should check the DataSet before reading its
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same call, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Credits_DSAsync(ByVal Username As String, ByVal Password As String)
            Me.Credits_DSAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reads and if needed sets the cached callback, then starts the request. The method
        ''' returns before any reply arrives.
        ''' </summary>
        Public Overloads Sub Credits_DSAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.Credits_DSOperationCompleted Is Nothing) Then
                Me.Credits_DSOperationCompleted = AddressOf Me.OnCredits_DSOperationCompleted
            End If
            ' Each call builds a new argument array. Concurrent Credits_DS calls share the
            ' callback but not their request data.
            Me.InvokeAsync("Credits_DS", New Object() {Username, Password}, Me.Credits_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when Credits_DSAsync was called, once per
        ''' finished call.
        ''' </summary>
        Private Sub OnCredits_DSOperationCompleted(ByVal arg As Object)
            ' This parses as Not (... Is Nothing), because Is binds tighter than Not in Visual
            ' Basic. RaiseEvent alone would also do nothing with no handlers; this test skips the
            ' cast and the args allocation as well.
            If (Not (Me.Credits_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is Me, so one handler attached to several API instances can tell which
                ' one finished.
                RaiseEvent Credits_DSCompleted(Me, New Credits_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Data goes out as a String and the reply is read as a DataSet. The third element is named
        ''' Data on the wire, so its name must stay as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Invoke reads the current Url on each call. Assigning Url between calls sends later
            ' calls to the new address and leaves earlier replies unaffected.
            Dim results() As Object = Me.Invoke("Send_STR_DS", New Object() {Username, Password, Data})
            ' The reply DataSet is built from the response of this call. Nothing ties it to Data,
            ' which went out as text.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Send_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Convenience overload. Without a userState, overlapping Send_STR_DS calls cannot be
            ' told apart in the handler.
            Me.Send_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Data is sent as an ordinary string element. Markup inside it is escaped as text rather
        ''' than embedded as XML elements.
        ''' </summary>
        Public Overloads Sub Send_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Send_STR_DSOperationCompleted Is Nothing) Then
                Me.Send_STR_DSOperationCompleted = AddressOf Me.OnSend_STR_DSOperationCompleted
            End If
            ' Invoke pairs the slots of this array with the parameters of Send_STR_DS by position,
            ' so the order Username, Password, Data must not change.
            Me.InvokeAsync("Send_STR_DS", New Object() {Username, Password, Data}, Me.Send_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every Send_STR_DSAsync call made on this instance, successful or
        ''' not.
        ''' </summary>
        Private Sub OnSend_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is built only when someone is listening, and each raise gets its
                ' own instance.
                RaiseEvent Send_STR_DSCompleted(Me, New Send_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both Data and the result are plain strings. Any structure inside them is not checked on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Username and Password travel as ordinary elements beside Data in the body of every
            ' request. This class keeps neither of them between calls.
            Dim results() As Object = Me.Invoke("Send_STR_STR", New Object() {Username, Password, Data})
            ' A reply with no result value gives Nothing here rather than an empty string, because
            ' CType of Nothing to String does not throw.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Send_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Nothing goes in as userState.
            Me.Send_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call is independent, so several Send_STR_STR requests can be pending at once on
        ''' this instance.
        ''' </summary>
        Public Overloads Sub Send_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Send_STR_STROperationCompleted Is Nothing) Then
                Me.Send_STR_STROperationCompleted = AddressOf Me.OnSend_STR_STROperationCompleted
            End If
            ' Returns at once. Server faults and failed connections show up later as Error in the
            ' completed event, not as exceptions from this call.
            Me.InvokeAsync("Send_STR_STR", New Object() {Username, Password, Data}, Me.Send_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion data into the args type for Send_STR_STR.
        ''' </summary>
        Private Sub OnSend_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the reply through e.Result, which throws if Error is set or the
                ' call was cancelled.
                RaiseEvent Send_STR_STRCompleted(Me, New Send_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Data is a DataSet. A DataSet travels as its schema plus a diffgram, so row states such
        ''' as Added, Modified and Deleted reach the server along with the values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet goes out as it is at this moment, including pending changes. Calling
            ' AcceptChanges on it beforehand would send every remaining row as unchanged and drop
            ' deleted rows from the request.
            Dim results() As Object = Me.Invoke("Send_DS_STR", New Object() {Username, Password, Data})
            ' The string reply is returned exactly as parsed from the response. No trimming or
            ' checking is done here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Send_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Shorthand with Nothing as userState.
            Me.Send_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as Send_DS_STR plus userState, and returns before the request
        ''' completes.
        ''' </summary>
        Public Overloads Sub Send_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Send_DS_STROperationCompleted Is Nothing) Then
                Me.Send_DS_STROperationCompleted = AddressOf Me.OnSend_DS_STROperationCompleted
            End If
            ' The callback cached above is the one InvokeAsync posts to when this call completes.
            Me.InvokeAsync("Send_DS_STR", New Object() {Username, Password, Data}, Me.Send_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each Send_DS_STRAsync call that completes.
        ''' </summary>
        Private Sub OnSend_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across unchanged. Only the results
                ' array is packaged for this operation.
                RaiseEvent Send_DS_STRCompleted(Me, New Send_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the DataSet-in, DataSet-out send. The reply DataSet comes back as a new object,
        ''' not as the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' Data and the reply both pass through XML serialisation. Schema, tables and row
            ' states in the reply come only from the response.
            Dim results() As Object = Me.Invoke("Send_DS_DS", New Object() {Username, Password, Data})
            ' If the server returns no DataSet, the result is Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Send_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Send_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet argument is held in the argument array until the request is written, so the
        ''' caller should not change it while the call is pending.
        ''' </summary>
        Public Overloads Sub Send_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Send_DS_DSOperationCompleted Is Nothing) Then
                Me.Send_DS_DSOperationCompleted = AddressOf Me.OnSend_DS_DSOperationCompleted
            End If
            ' Starts the request and returns. The reply reaches Send_DS_DSCompleted through the
            ' cached callback.
            Me.InvokeAsync("Send_DS_DS", New Object() {Username, Password, Data}, Me.Send_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into Send_DS_DSCompletedEventArgs for listeners.
        ''' </summary>
        Private Sub OnSend_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each finished call gets its own args object, so handlers may keep a reference to
                ' it.
                RaiseEvent Send_DS_DSCompleted(Me, New Send_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Data and the result are both base64Binary, so every 3 bytes become 4 characters. For
        ''' example, a 3000-byte array is sent as 4000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Send_ZIP_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Send_ZIP_ZIP(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Data is encoded to base64 text in the request. Example: a 10-byte array becomes 16
            ' characters, three full 4-character groups plus one padded group for the last byte.
            Dim results() As Object = Me.Invoke("Send_ZIP_ZIP", New Object() {Username, Password, Data})
            ' The cast expects a byte array. A reply of any other type throws InvalidCastException
            ' here, after the send has already been made.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub Send_ZIP_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data() As Byte)
            ' Forwards with Nothing as userState.
            Me.Send_ZIP_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte array is read when the request is written, so changing its contents before the
        ''' call completes may change what is sent.
        ''' </summary>
        Public Overloads Sub Send_ZIP_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data() As Byte, ByVal userState As Object)
            If (Me.Send_ZIP_ZIPOperationCompleted Is Nothing) Then
                Me.Send_ZIP_ZIPOperationCompleted = AddressOf Me.OnSend_ZIP_ZIPOperationCompleted
            End If
            ' The request carries three elements, and the third is the base64 form of Data.
            Me.InvokeAsync("Send_ZIP_ZIP", New Object() {Username, Password, Data}, Me.Send_ZIP_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of each Send_ZIP_ZIPAsync call.
        ''' </summary>
        Private Sub OnSend_ZIP_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Send_ZIP_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args gives the decoded byte array, or throws if the call failed
                ' or was cancelled.
                RaiseEvent Send_ZIP_ZIPCompleted(Me, New Send_ZIP_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sent_STR_DS takes Data as a String and reads the reply as a DataSet. It differs from
        ''' Send_STR_DS only in the operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Same request shape as Send_STR_DS. Only the operation name in the Invoke string and
            ' the SOAPAction differ.
            Dim results() As Object = Me.Invoke("Sent_STR_DS", New Object() {Username, Password, Data})
            ' A missing DataSet in the reply gives Nothing here instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Sent_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Sent_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in Sent_STR_DSCompleted and identifies the call for
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub Sent_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Sent_STR_DSOperationCompleted Is Nothing) Then
                Me.Sent_STR_DSOperationCompleted = AddressOf Me.OnSent_STR_DSOperationCompleted
            End If
            ' Uses the Sent_STR_DS callback, never the Send_STR_DS one, so results stay with their
            ' own event.
            Me.InvokeAsync("Sent_STR_DS", New Object() {Username, Password, Data}, Me.Sent_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured at the start of the call.
        ''' </summary>
        Private Sub OnSent_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args only when at least one handler is attached.
                RaiseEvent Sent_STR_DSCompleted(Me, New Sent_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The String request and String reply carry the same three elements as the other Sent
        ''' forms. Only the reply type changes between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Blocks until the reply arrives or the base class Timeout passes.
            Dim results() As Object = Me.Invoke("Sent_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value yields Nothing, which callers should not treat as an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Sent_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Sent_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request starts when this method is called. Its result comes only through
        ''' Sent_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub Sent_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Sent_STR_STROperationCompleted Is Nothing) Then
                Me.Sent_STR_STROperationCompleted = AddressOf Me.OnSent_STR_STROperationCompleted
            End If
            ' The argument array is new for each call. Changing Data after the call does not
            ' affect it, because strings cannot be changed in place.
            Me.InvokeAsync("Sent_STR_STR", New Object() {Username, Password, Data}, Me.Sent_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Sent_STR_STRAsync call.
        ''' </summary>
        Private Sub OnSent_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is this API instance and e holds the reply and outcome of the call.
                RaiseEvent Sent_STR_STRCompleted(Me, New Sent_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request goes out with schema and diffgram, and the reply is read as a
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet's pending changes go out with the request. Rows already accepted go out
            ' as unchanged rows.
            Dim results() As Object = Me.Invoke("Sent_DS_STR", New Object() {Username, Password, Data})
            ' The string reply is returned as parsed, or as Nothing when it is absent.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Sent_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Sent_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Sent_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub Sent_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Sent_DS_STROperationCompleted Is Nothing) Then
                Me.Sent_DS_STROperationCompleted = AddressOf Me.OnSent_DS_STROperationCompleted
            End If
            ' Hands the cached Sent_DS_STR callback to InvokeAsync, which calls it when this
            ' request completes.
            Me.InvokeAsync("Sent_DS_STR", New Object() {Username, Password, Data}, Me.Sent_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data for each Sent_DS_STRAsync call.
        ''' </summary>
        Private Sub OnSent_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see the reply through Result and the failure, if any, through Error.
                RaiseEvent Sent_DS_STRCompleted(Me, New Sent_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both directions are DataSets. The argument is not changed by the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' The reply DataSet is a separate object from Data, built from the response text.
            Dim results() As Object = Me.Invoke("Sent_DS_DS", New Object() {Username, Password, Data})
            ' A missing reply gives Nothing, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Sent_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Sent_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only way for a handler to match a reply to one of several pending
        ''' Sent_DS_DS calls.
        ''' </summary>
        Public Overloads Sub Sent_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Sent_DS_DSOperationCompleted Is Nothing) Then
                Me.Sent_DS_DSOperationCompleted = AddressOf Me.OnSent_DS_DSOperationCompleted
            End If
            ' Returns before the reply arrives. The DataSet should stay untouched until then.
            Me.InvokeAsync("Sent_DS_DS", New Object() {Username, Password, Data}, Me.Sent_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Sent_DS_DSAsync call.
        ''' </summary>
        Private Sub OnSent_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each raise hands handlers a fresh args object for this call.
                RaiseEvent Sent_DS_DSCompleted(Me, New Sent_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the reply is base64Binary; Data stays a String. A 300-byte reply arrives as 400
        ''' characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the reply is base64. Example: a 7-byte reply arrives as 12 characters, two full
            ' groups plus one group padded with two pad characters.
            Dim results() As Object = Me.Invoke("Sent_STR_ZIP", New Object() {Username, Password, Data})
            ' The decoded bytes are returned as one array. An empty base64 reply decodes to zero
            ' bytes.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub Sent_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Sent_STR_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Sent_STR_ZIP plus userState.
        ''' </summary>
        Public Overloads Sub Sent_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Sent_STR_ZIPOperationCompleted Is Nothing) Then
                Me.Sent_STR_ZIPOperationCompleted = AddressOf Me.OnSent_STR_ZIPOperationCompleted
            End If
            ' The request itself carries only text. The base64 handling applies to the reply.
            Me.InvokeAsync("Sent_STR_ZIP", New Object() {Username, Password, Data}, Me.Sent_STR_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Sent_STR_ZIPAsync call.
        ''' </summary>
        Private Sub OnSent_STR_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_STR_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the decoded byte array.
                RaiseEvent Sent_STR_ZIPCompleted(Me, New Sent_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a base64Binary reply. The attribute on the return type is what
        ''' makes the byte array go over the wire as base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Sent_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sent_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The DataSet goes out with its schema and row states, and the reply is decoded from
            ' base64 into bytes.
            Dim results() As Object = Me.Invoke("Sent_DS_ZIP", New Object() {Username, Password, Data})
            ' A reply without a value gives Nothing here, not an empty array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub Sent_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Sent_DS_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back in Sent_DS_ZIPCompleted and is the value CancelAsync matches.
        ''' </summary>
        Public Overloads Sub Sent_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Sent_DS_ZIPOperationCompleted Is Nothing) Then
                Me.Sent_DS_ZIPOperationCompleted = AddressOf Me.OnSent_DS_ZIPOperationCompleted
            End If
            ' Starts the request on the cached Sent_DS_ZIP callback and returns at once.
            Me.InvokeAsync("Sent_DS_ZIP", New Object() {Username, Password, Data}, Me.Sent_DS_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of each Sent_DS_ZIPAsync call.
        ''' </summary>
        Private Sub OnSent_DS_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sent_DS_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading Result, which throws in
                ' either case.
                RaiseEvent Sent_DS_ZIPCompleted(Me, New Sent_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reply_STR_DS follows the same pattern as Sent_STR_DS: String Data, DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Blocks until the reply is read. The DataSet result is built entirely from the
            ' response.
            Dim results() As Object = Me.Invoke("Reply_STR_DS", New Object() {Username, Password, Data})
            ' A missing DataSet in the reply yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Reply_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Reply_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Reply_STR_DS plus userState.
        ''' </summary>
        Public Overloads Sub Reply_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Reply_STR_DSOperationCompleted Is Nothing) Then
                Me.Reply_STR_DSOperationCompleted = AddressOf Me.OnReply_STR_DSOperationCompleted
            End If
            ' Uses the Reply_STR_DS callback, so the result reaches only Reply_STR_DSCompleted.
            Me.InvokeAsync("Reply_STR_DS", New Object() {Username, Password, Data}, Me.Reply_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Reply_STR_DSAsync call.
        ''' </summary>
        Private Sub OnReply_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each call's outcome is packaged in its own args object.
                RaiseEvent Reply_STR_DSCompleted(Me, New Reply_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String in and String out. The SOAPAction names Reply_STR_STR, which must match the
        ''' Invoke string below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Username, Password and Data go out as three elements in that order, inside one
            ' wrapper element named after the operation.
            Dim results() As Object = Me.Invoke("Reply_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value returns Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reply_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Reply_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request starts now. Its reply comes only through Reply_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub Reply_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Reply_STR_STROperationCompleted Is Nothing) Then
                Me.Reply_STR_STROperationCompleted = AddressOf Me.OnReply_STR_STROperationCompleted
            End If
            ' A new argument array is built for this call alone.
            Me.InvokeAsync("Reply_STR_STR", New Object() {Username, Password, Data}, Me.Reply_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when Reply_STR_STRAsync was called.
        ''' </summary>
        Private Sub OnReply_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is this instance and e carries the reply string in Result.
                RaiseEvent Reply_STR_STRCompleted(Me, New Reply_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request goes out with its row states, and the reply is read as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' Blocks until the reply is read or the base class Timeout passes.
            Dim results() As Object = Me.Invoke("Reply_DS_STR", New Object() {Username, Password, Data})
            ' The reply string is returned as parsed.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Reply_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Reply_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Reply_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub Reply_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Reply_DS_STROperationCompleted Is Nothing) Then
                Me.Reply_DS_STROperationCompleted = AddressOf Me.OnReply_DS_STROperationCompleted
            End If
            ' The DataSet is serialised from this argument array when the request is written.
            Me.InvokeAsync("Reply_DS_STR", New Object() {Username, Password, Data}, Me.Reply_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Reply_DS_STRAsync call.
        ''' </summary>
        Private Sub OnReply_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the reply string through Result after the error and cancel checks
                ' pass.
                RaiseEvent Reply_DS_STRCompleted(Me, New Reply_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. A reply of another type throws at the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' The reply DataSet is new for this call and separate from Data.
            Dim results() As Object = Me.Invoke("Reply_DS_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet gives Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Reply_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Reply_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler match each reply to its Reply_DS_DS call.
        ''' </summary>
        Public Overloads Sub Reply_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Reply_DS_DSOperationCompleted Is Nothing) Then
                Me.Reply_DS_DSOperationCompleted = AddressOf Me.OnReply_DS_DSOperationCompleted
            End If
            ' Returns at once. The DataSet argument should stay untouched until the completed
            ' event arrives.
            Me.InvokeAsync("Reply_DS_DS", New Object() {Username, Password, Data}, Me.Reply_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Reply_DS_DSAsync call.
        ''' </summary>
        Private Sub OnReply_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply DataSet.
                RaiseEvent Reply_DS_DSCompleted(Me, New Reply_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is base64Binary, about four characters on the wire for every three bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example for the reply size: a 2-byte reply arrives as 4 characters, one group with a
            ' single pad character.
            Dim results() As Object = Me.Invoke("Reply_STR_ZIP", New Object() {Username, Password, Data})
            ' The decoded bytes come back as one array. A reply without a value gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub Reply_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Reply_STR_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Reply_STR_ZIP plus userState.
        ''' </summary>
        Public Overloads Sub Reply_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Reply_STR_ZIPOperationCompleted Is Nothing) Then
                Me.Reply_STR_ZIPOperationCompleted = AddressOf Me.OnReply_STR_ZIPOperationCompleted
            End If
            ' Starts the request on the cached Reply_STR_ZIP callback.
            Me.InvokeAsync("Reply_STR_ZIP", New Object() {Username, Password, Data}, Me.Reply_STR_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Reply_STR_ZIPAsync call.
        ''' </summary>
        Private Sub OnReply_STR_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_STR_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the decoded byte array.
                RaiseEvent Reply_STR_ZIPCompleted(Me, New Reply_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a base64Binary reply. A reply that is not a byte array throws
        ''' at the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Reply_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reply_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The DataSet goes out with its row states, and the reply is decoded from base64.
            Dim results() As Object = Me.Invoke("Reply_DS_ZIP", New Object() {Username, Password, Data})
            ' A reply without a value gives Nothing rather than a zero-length array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub Reply_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Reply_DS_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Reply_DS_ZIP plus userState.
        ''' </summary>
        Public Overloads Sub Reply_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Reply_DS_ZIPOperationCompleted Is Nothing) Then
                Me.Reply_DS_ZIPOperationCompleted = AddressOf Me.OnReply_DS_ZIPOperationCompleted
            End If
            ' The cached callback receives the completion of this request along with every other
            ' pending Reply_DS_ZIP call.
            Me.InvokeAsync("Reply_DS_ZIP", New Object() {Username, Password, Data}, Me.Reply_DS_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when Reply_DS_ZIPAsync was called.
        ''' </summary>
        Private Sub OnReply_DS_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Reply_DS_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each finished call gets its own Reply_DS_ZIPCompletedEventArgs.
                RaiseEvent Reply_DS_ZIPCompleted(Me, New Reply_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ShortCode_STR_DS takes String Data and reads the reply as a DataSet, like the other
        ''' STR_DS forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Blocks until the reply arrives. The DataSet is read from the response.
            Dim results() As Object = Me.Invoke("ShortCode_STR_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_STR_DS plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_STR_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_STR_DSOperationCompleted = AddressOf Me.OnShortCode_STR_DSOperationCompleted
            End If
            ' Uses the ShortCode_STR_DS callback only, keeping this operation's results apart from
            ' ShortCode_Update and ShortCode_Get.
            Me.InvokeAsync("ShortCode_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_STR_DSAsync call.
        ''' </summary>
        Private Sub OnShortCode_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet through Result after the error and cancel checks.
                RaiseEvent ShortCode_STR_DSCompleted(Me, New ShortCode_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String in and String out. The element names Username, Password and Data come from the
        ''' parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Blocks until the reply is parsed, or throws on a fault or transport failure.
            Dim results() As Object = Me.Invoke("ShortCode_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The call starts now, and the reply string arrives through ShortCode_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub ShortCode_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_STR_STROperationCompleted Is Nothing) Then
                Me.ShortCode_STR_STROperationCompleted = AddressOf Me.OnShortCode_STR_STROperationCompleted
            End If
            ' The argument array is built for this call alone.
            Me.InvokeAsync("ShortCode_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_STR_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is this instance, so handlers can reach its Url or credentials if needed.
                RaiseEvent ShortCode_STR_STRCompleted(Me, New ShortCode_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a String reply. The DataSet's row states go out too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet is serialised with its schema, and the reply is read as a String.
            Dim results() As Object = Me.Invoke("ShortCode_DS_STR", New Object() {Username, Password, Data})
            ' The reply string is returned as parsed, or Nothing when absent.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_DS_STROperationCompleted Is Nothing) Then
                Me.ShortCode_DS_STROperationCompleted = AddressOf Me.OnShortCode_DS_STROperationCompleted
            End If
            ' The DataSet should not be changed until this call completes, since it is written
            ' into the request from this array.
            Me.InvokeAsync("ShortCode_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_DS_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply string.
                RaiseEvent ShortCode_DS_STRCompleted(Me, New ShortCode_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. The reply is read from the first result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' Data and the reply are separate DataSet objects. The reply is built from the
            ' response.
            Dim results() As Object = Me.Invoke("ShortCode_DS_DS", New Object() {Username, Password, Data})
            ' A missing DataSet in the reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler tell overlapping ShortCode_DS_DS calls apart.
        ''' </summary>
        Public Overloads Sub ShortCode_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_DS_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_DS_DSOperationCompleted = AddressOf Me.OnShortCode_DS_DSOperationCompleted
            End If
            ' Starts the request and returns. The reply goes to ShortCode_DS_DSCompleted.
            Me.InvokeAsync("ShortCode_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when ShortCode_DS_DSAsync was called.
        ''' </summary>
        Private Sub OnShortCode_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each finished call gets its own args object.
                RaiseEvent ShortCode_DS_DSCompleted(Me, New ShortCode_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ShortCode_Update_STR_DS takes String Data with a DataSet reply. The operation name,
        ''' SOAPAction and Invoke string must all stay in step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Update_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Blocks until the reply DataSet is read or an exception is thrown.
            Dim results() As Object = Me.Invoke("ShortCode_Update_STR_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_Update_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Update_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Update_STR_DS plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Update_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_Update_STR_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_Update_STR_DSOperationCompleted = AddressOf Me.OnShortCode_Update_STR_DSOperationCompleted
            End If
            ' Uses the ShortCode_Update_STR_DS callback, separate from the plain ShortCode_STR_DS
            ' one.
            Me.InvokeAsync("ShortCode_Update_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_Update_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Update_STR_DSAsync call.
        ''' </summary>
        Private Sub OnShortCode_Update_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Update_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet through Result.
                RaiseEvent ShortCode_Update_STR_DSCompleted(Me, New ShortCode_Update_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String in and String out. The SOAPAction must match the operation name the server
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Update_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Username, Password and Data go out in that order inside the operation's wrapper
            ' element.
            Dim results() As Object = Me.Invoke("ShortCode_Update_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_Update_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Update_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The reply arrives only through ShortCode_Update_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub ShortCode_Update_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_Update_STR_STROperationCompleted Is Nothing) Then
                Me.ShortCode_Update_STR_STROperationCompleted = AddressOf Me.OnShortCode_Update_STR_STROperationCompleted
            End If
            ' The argument array is new for each call.
            Me.InvokeAsync("ShortCode_Update_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_Update_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Update_STR_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_Update_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Update_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply string.
                RaiseEvent ShortCode_Update_STR_STRCompleted(Me, New ShortCode_Update_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request goes out with its schema and diffgram; the reply is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Update_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet's pending changes go out as row states, and the reply is read as text.
            Dim results() As Object = Me.Invoke("ShortCode_Update_DS_STR", New Object() {Username, Password, Data})
            ' The reply string is returned as parsed.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_Update_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Update_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Update_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Update_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_Update_DS_STROperationCompleted Is Nothing) Then
                Me.ShortCode_Update_DS_STROperationCompleted = AddressOf Me.OnShortCode_Update_DS_STROperationCompleted
            End If
            ' The DataSet argument should stay unchanged until the completed event arrives.
            Me.InvokeAsync("ShortCode_Update_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_Update_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Update_DS_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_Update_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Update_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see Error and Cancelled directly, and the reply through Result.
                RaiseEvent ShortCode_Update_DS_STRCompleted(Me, New ShortCode_Update_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. A failure surfaces as SoapException or WebException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Update_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Update_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' The reply DataSet is built from the response, apart from Data.
            Dim results() As Object = Me.Invoke("ShortCode_Update_DS_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_Update_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Update_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler match each reply to its ShortCode_Update_DS_DS call.
        ''' </summary>
        Public Overloads Sub ShortCode_Update_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_Update_DS_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_Update_DS_DSOperationCompleted = AddressOf Me.OnShortCode_Update_DS_DSOperationCompleted
            End If
            ' Starts the request on the cached callback and returns at once.
            Me.InvokeAsync("ShortCode_Update_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_Update_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Update_DS_DSAsync call.
        ''' </summary>
        Private Sub OnShortCode_Update_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Update_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply DataSet.
                RaiseEvent ShortCode_Update_DS_DSCompleted(Me, New ShortCode_Update_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ShortCode_Get_STR_DS takes String Data with a DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Blocks until the reply DataSet is read.
            Dim results() As Object = Me.Invoke("ShortCode_Get_STR_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_Get_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Get_STR_DS plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_Get_STR_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_Get_STR_DSOperationCompleted = AddressOf Me.OnShortCode_Get_STR_DSOperationCompleted
            End If
            ' Uses the ShortCode_Get_STR_DS callback only.
            Me.InvokeAsync("ShortCode_Get_STR_DS", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_STR_DSAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet through Result.
                RaiseEvent ShortCode_Get_STR_DSCompleted(Me, New ShortCode_Get_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String in and String out. An empty reply string is still a successful call; failures
        ''' come as exceptions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Blocks until the reply string is parsed.
            Dim results() As Object = Me.Invoke("ShortCode_Get_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value yields Nothing, which differs from an empty reply string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_Get_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The reply arrives only through ShortCode_Get_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_Get_STR_STROperationCompleted Is Nothing) Then
                Me.ShortCode_Get_STR_STROperationCompleted = AddressOf Me.OnShortCode_Get_STR_STROperationCompleted
            End If
            ' The argument array is built for this call alone.
            Me.InvokeAsync("ShortCode_Get_STR_STR", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_STR_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply string.
                RaiseEvent ShortCode_Get_STR_STRCompleted(Me, New ShortCode_Get_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a String reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet goes out with its schema and row states.
            Dim results() As Object = Me.Invoke("ShortCode_Get_DS_STR", New Object() {Username, Password, Data})
            ' The reply string is returned as parsed.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ShortCode_Get_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Get_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_Get_DS_STROperationCompleted Is Nothing) Then
                Me.ShortCode_Get_DS_STROperationCompleted = AddressOf Me.OnShortCode_Get_DS_STROperationCompleted
            End If
            ' The DataSet should stay unchanged until this call completes.
            Me.InvokeAsync("ShortCode_Get_DS_STR", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_DS_STRAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the reply string through Result.
                RaiseEvent ShortCode_Get_DS_STRCompleted(Me, New ShortCode_Get_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. This has the same shape as the other DS_DS forms under its
        ''' own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' The reply DataSet is a new object built from the response.
            Dim results() As Object = Me.Invoke("ShortCode_Get_DS_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ShortCode_Get_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler tell overlapping ShortCode_Get_DS_DS calls apart.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_Get_DS_DSOperationCompleted Is Nothing) Then
                Me.ShortCode_Get_DS_DSOperationCompleted = AddressOf Me.OnShortCode_Get_DS_DSOperationCompleted
            End If
            ' Starts the request and returns. The reply goes to ShortCode_Get_DS_DSCompleted.
            Me.InvokeAsync("ShortCode_Get_DS_DS", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_DS_DSAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply DataSet.
                RaiseEvent ShortCode_Get_DS_DSCompleted(Me, New ShortCode_Get_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String Data with a base64Binary reply. A 30,000-byte reply arrives as 40,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_STR_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_STR_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The request is plain text, and only the reply is decoded from base64.
            Dim results() As Object = Me.Invoke("ShortCode_Get_STR_ZIP", New Object() {Username, Password, Data})
            ' A reply without a value gives Nothing rather than an empty array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ShortCode_Get_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_STR_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Get_STR_ZIP plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_STR_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.ShortCode_Get_STR_ZIPOperationCompleted Is Nothing) Then
                Me.ShortCode_Get_STR_ZIPOperationCompleted = AddressOf Me.OnShortCode_Get_STR_ZIPOperationCompleted
            End If
            ' Starts the request on the cached ShortCode_Get_STR_ZIP callback.
            Me.InvokeAsync("ShortCode_Get_STR_ZIP", New Object() {Username, Password, Data}, Me.ShortCode_Get_STR_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_STR_ZIPAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_STR_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_STR_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the decoded bytes.
                RaiseEvent ShortCode_Get_STR_ZIPCompleted(Me, New ShortCode_Get_STR_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a base64Binary reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/ShortCode_Get_DS_ZIP", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShortCode_Get_DS_ZIP(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The DataSet goes out with its row states, and the base64 reply is decoded into
            ' bytes. Example: 6 reply bytes arrive as 8 characters with no padding.
            Dim results() As Object = Me.Invoke("ShortCode_Get_DS_ZIP", New Object() {Username, Password, Data})
            ' A reply without a value gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ShortCode_Get_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.ShortCode_Get_DS_ZIPAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as ShortCode_Get_DS_ZIP plus userState.
        ''' </summary>
        Public Overloads Sub ShortCode_Get_DS_ZIPAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.ShortCode_Get_DS_ZIPOperationCompleted Is Nothing) Then
                Me.ShortCode_Get_DS_ZIPOperationCompleted = AddressOf Me.OnShortCode_Get_DS_ZIPOperationCompleted
            End If
            ' The DataSet should stay unchanged until the completed event arrives.
            Me.InvokeAsync("ShortCode_Get_DS_ZIP", New Object() {Username, Password, Data}, Me.ShortCode_Get_DS_ZIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ShortCode_Get_DS_ZIPAsync call.
        ''' </summary>
        Private Sub OnShortCode_Get_DS_ZIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShortCode_Get_DS_ZIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the decoded bytes.
                RaiseEvent ShortCode_Get_DS_ZIPCompleted(Me, New ShortCode_Get_DS_ZIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Groups_List_STR_DS takes String Data with a DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_STR_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_List_STR_DS(ByVal Username As String, ByVal Password As String, ByVal Data As String) As System.Data.DataSet
            ' Blocks until the reply DataSet is read.
            Dim results() As Object = Me.Invoke("Groups_List_STR_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Groups_List_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Groups_List_STR_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Groups_List_STR_DS plus userState.
        ''' </summary>
        Public Overloads Sub Groups_List_STR_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Groups_List_STR_DSOperationCompleted Is Nothing) Then
                Me.Groups_List_STR_DSOperationCompleted = AddressOf Me.OnGroups_List_STR_DSOperationCompleted
            End If
            ' Uses the Groups_List_STR_DS callback only.
            Me.InvokeAsync("Groups_List_STR_DS", New Object() {Username, Password, Data}, Me.Groups_List_STR_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Groups_List_STR_DSAsync call.
        ''' </summary>
        Private Sub OnGroups_List_STR_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_List_STR_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet through Result.
                RaiseEvent Groups_List_STR_DSCompleted(Me, New Groups_List_STR_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String in and String out. The parameter names become element names on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_STR_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_List_STR_STR(ByVal Username As String, ByVal Password As String, ByVal Data As String) As String
            ' Blocks until the reply string is parsed.
            Dim results() As Object = Me.Invoke("Groups_List_STR_STR", New Object() {Username, Password, Data})
            ' A reply without a value yields Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_List_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String)
            ' Forwards with Nothing as userState.
            Me.Groups_List_STR_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The reply arrives only through Groups_List_STR_STRCompleted.
        ''' </summary>
        Public Overloads Sub Groups_List_STR_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As String, ByVal userState As Object)
            If (Me.Groups_List_STR_STROperationCompleted Is Nothing) Then
                Me.Groups_List_STR_STROperationCompleted = AddressOf Me.OnGroups_List_STR_STROperationCompleted
            End If
            ' The argument array is new for each call.
            Me.InvokeAsync("Groups_List_STR_STR", New Object() {Username, Password, Data}, Me.Groups_List_STR_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Groups_List_STR_STRAsync call.
        ''' </summary>
        Private Sub OnGroups_List_STR_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_List_STR_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply string.
                RaiseEvent Groups_List_STR_STRCompleted(Me, New Groups_List_STR_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet request takes a String reply; the request carries the row states.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_DS_STR", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_List_DS_STR(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As String
            ' The DataSet goes out with its schema and pending changes.
            Dim results() As Object = Me.Invoke("Groups_List_DS_STR", New Object() {Username, Password, Data})
            ' The reply string is returned as parsed.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Groups_List_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Groups_List_DS_STRAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as Groups_List_DS_STR plus userState.
        ''' </summary>
        Public Overloads Sub Groups_List_DS_STRAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Groups_List_DS_STROperationCompleted Is Nothing) Then
                Me.Groups_List_DS_STROperationCompleted = AddressOf Me.OnGroups_List_DS_STROperationCompleted
            End If
            ' The DataSet should stay unchanged until this call completes.
            Me.InvokeAsync("Groups_List_DS_STR", New Object() {Username, Password, Data}, Me.Groups_List_DS_STROperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Groups_List_DS_STRAsync call.
        ''' </summary>
        Private Sub OnGroups_List_DS_STROperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_List_DS_STRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the reply string through Result.
                RaiseEvent Groups_List_DS_STRCompleted(Me, New Groups_List_DS_STRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. The reply is read from the single result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.albemex.com/api5/Groups_List_DS_DS", RequestNamespace:="http://www.albemex.com/api5", ResponseNamespace:="http://www.albemex.com/api5", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Groups_List_DS_DS(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet) As System.Data.DataSet
            ' The reply DataSet is built from the response, separate from Data.
            Dim results() As Object = Me.Invoke("Groups_List_DS_DS", New Object() {Username, Password, Data})
            ' A reply without a DataSet gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Groups_List_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Groups_List_DS_DSAsync(Username, Password, Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a handler tell overlapping Groups_List_DS_DS calls apart.
        ''' </summary>
        Public Overloads Sub Groups_List_DS_DSAsync(ByVal Username As String, ByVal Password As String, ByVal Data As System.Data.DataSet, ByVal userState As Object)
            If (Me.Groups_List_DS_DSOperationCompleted Is Nothing) Then
                Me.Groups_List_DS_DSOperationCompleted = AddressOf Me.OnGroups_List_DS_DSOperationCompleted
            End If
            ' Starts the request and returns. The reply goes to Groups_List_DS_DSCompleted.
            Me.InvokeAsync("Groups_List_DS_DS", New Object() {Username, Password, Data}, Me.Groups_List_DS_DSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Groups_List_DS_DSAsync call.
        ''' </summary>
        Private Sub OnGroups_List_DS_DSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Groups_List_DS_DSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these args returns the reply DataSet.
                RaiseEvent Groups_List_DS_DSCompleted(Me, New Groups_List_DS_DSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only forwards to the base class. Pass the same object given as userState to the
        ''' async call. If calls will be cancelled one by one, give each pending call its own
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows rather than overrides, so only code holding the object as API goes through
            ' this wrapper. Either way the base method does the work.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Looks only at the host text and port of the address. It reads no file, makes no request
        ''' and does no name lookup.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal address As String) As Boolean
            ' Nothing or String.Empty counts as not local here and never reaches the Uri
            ' constructor, which would throw on either.
            If ((address Is Nothing)  _
                        OrElse (address Is String.Empty)) Then
                ' While the current address is blank, this False makes the Url setter's first
                ' condition fail, so AndAlso stops before the new value is parsed.
                Return false
            End If
            ' An address that is not an absolute URI makes the System.Uri constructor throw
            ' UriFormatException. In the constructor, this means a malformed configured address
            ' throws at the local check, after Url has already been stored.
            Dim Uri As System.Uri = New System.Uri(address)
            ' "Local" means the host text equals "localhost" in any letter case and the port is
            ' 1024 or higher. For example, host localhost on port 8080 gives True, and LOCALHOST
            ' on port 1024 gives True. Host localhost on the default port 80 gives False. A
            ' numeric loopback host on port 8080 also gives False, because only the host name text
            ' is compared.
            If ((Uri.Port >= 1024)  _
                        AndAlso (String.Compare(Uri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Example: host localhost on port 1024 returns here. The same host on port 1023
                ' does not, and ends at False.
                Return true
            End If
            ' Reached for every other absolute address, such as an https address on localhost with
            ' no port given, whose default port is 443.
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Handlers for Credits_STRCompleted must match this signature. sender is the API instance that
    ''' started the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Credits_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Credits_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Credits_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array exactly as passed in. Only Result reads it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args. Here that is the matching
        ''' handler in API.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the exception, the cancelled flag and the state, and exposes
            ' them as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored as given, so Result reads the same array the handler in API
            ' received.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. A handler can read the reply but cannot replace it.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException with the original error as InnerException when
                ' Error is set, or InvalidOperationException when Cancelled is True. Handlers
                ' should check those two properties first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the reply. It is Nothing when the reply had no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Credits_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Credits_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Credits_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Credits_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array as passed in by the API handler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, reached only from OnCredits_DSOperationCompleted in the shown code.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read returns the same DataSet object, so changes a handler makes to it are seen by
        ''' later reads.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed or cancelled call throws here, before results is touched.
                Me.RaiseExceptionIfNecessary
                ' CType returns the stored object as a DataSet without copying it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Send_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Send_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Send_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Send_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the completion results of one Send_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are fixed here and cannot change afterwards.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The check runs on every read, so a failed call throws each time Result is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0, or Nothing if the reply had none.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Send_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Send_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Send_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Send_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Send_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Outside code cannot create these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, so Result never returns a value
                ' for such calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Send_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Send_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Send_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Send_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Send_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome fields to the base class, which exposes them as read-only
            ' properties.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Stops with an exception before reading results for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0, or Nothing when there was none.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Send_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Send_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Send_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Send_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Send_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base state is set first. Result depends on it for its checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the reply DataSet, which is not the DataSet that was sent.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same DataSet object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Send_ZIP_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Send_ZIP_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Send_ZIP_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Send_ZIP_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Send_ZIP_ZIP call, whose slot 0 is the decoded byte
        ''' array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read returns the same array, not a copy. A handler that changes bytes changes what
        ''' later reads see.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes, or Nothing when the reply had no value.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0, the same object on each read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_STR_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_STR_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_STR_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_STR_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same byte array on each read.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Sent_DS_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Sent_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Sent_DS_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Sent_DS_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Sent_DS_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_STR_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_STR_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_STR_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_STR_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same byte array on each read.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Reply_DS_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Reply_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As Reply_DS_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reply_DS_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Reply_DS_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Update_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Update_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Update_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Update_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Update_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Update_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Update_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Update_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Update_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Update_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Update_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Update_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Update_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Update_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Update_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Update_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Update_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_STR_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_STR_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_STR_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_STR_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_STR_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same byte array on each read.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for ShortCode_Get_DS_ZIPCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ShortCode_Get_DS_ZIPCompletedEventHandler(ByVal sender As Object, ByVal e As ShortCode_Get_DS_ZIPCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ShortCode_Get_DS_ZIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one ShortCode_Get_DS_ZIP call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the decoded bytes from slot 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Groups_List_STR_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Groups_List_STR_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_STR_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Groups_List_STR_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Groups_List_STR_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Groups_List_STR_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Groups_List_STR_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_STR_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Groups_List_STR_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Groups_List_STR_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Groups_List_DS_STRCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Groups_List_DS_STRCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_DS_STRCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Groups_List_DS_STRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Groups_List_DS_STR call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers for Groups_List_DS_DSCompleted must match this signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Groups_List_DS_DSCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_List_DS_DSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Groups_List_DS_DSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array of one Groups_List_DS_DS call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the reply DataSet from slot 0, the same object on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
