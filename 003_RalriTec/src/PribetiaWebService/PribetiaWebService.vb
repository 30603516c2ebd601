Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PribetiaWebService
    
    ''' <summary>
    ''' SOAP client for the vendor's service. Each operation is offered as a blocking method, a pair
    ''' of Async overloads and a Completed event. DebuggerStepThrough makes the debugger step over
    ''' this class's methods. DesignerCategory("code") opens the file in code view rather than the
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PribetiaWebServiceSoap", [Namespace]:="http://www.pribetia.com/")>  _
    Public Class PribetiaWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback per operation, kept for the life of the proxy. Each is Nothing until the
        ''' first asynchronous call of that operation and is shared by all later ones.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The delegate stored here is created on the first RegisterAsync call and points at
        ''' OnRegisterOperationCompleted. A program that only ever calls the blocking Register
        ''' leaves it Nothing for the life of the proxy.
        ''' </summary>
        Private RegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarkLicenceDownloadedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInstructionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarkInstructionDownloadedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ErrorAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendResponseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DownloadTokenValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterValidateRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterGetVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterGetVersionsInReleaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterGetManifestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every UpdaterGetVersionFileAsync completion passes through the delegate held here. It
        ''' carries no data of its own, only the route back to
        ''' OnUpdaterGetVersionFileOperationCompleted, while the file bytes travel in the completion
        ''' arguments.
        ''' </summary>
        Private UpdaterGetVersionFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterPublisherCreateVersionFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterPublisherCreateFolderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterPublisherSendFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterPublishVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterPublishVersionInReleaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterUnPublishVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdaterMarkUpdateInstalledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DataBackupAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' All DataBackupSendFragmentAsync calls share this one delegate. Fragments in flight
        ''' together therefore finish through the same method and are told apart only by the
        ''' userState each call was given.
        ''' </summary>
        Private DataBackupSendFragmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarkDataBackupCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each asynchronous operation here is built from three matching parts: a field like this
        ''' one, an On...OperationCompleted method it points to, and a Completed event that method
        ''' raises. A new operation needs all three, named alike.
        ''' </summary>
        Private MarkDataBackupCancelledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen UseDefaultCredentials, or when the starting endpoint is
        ''' not local. While it is False, the Url setter may turn default credentials off on its
        ''' own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint setting is read each time an instance is built. Assigning Url later changes
        ''' only this instance and leaves the setting and other proxies as they are.
        ''' </summary>
        Public Sub New()
            ' Base construction finishes before the assignments below run, so the shadowing Url
            ' setter and the UseDefaultCredentials property act on a fully initialised base
            ' object.
            MyBase.New
            ' The endpoint comes from the application settings rather than from code. The
            ' local-endpoint test below must run after this assignment because it inspects the
            ' stored URL.
            Me.Url = Global.RalriTec.My.MySettings.Default.RalriTec_PribetiaWebService_PribetiaWebService
            ' Worked case: a configured host of localhost with port 8080 passes, since 8080 is at
            ' least 1024, and default credentials are switched on. The same host with no port
            ' written uses the http default of 80, fails the test, and the Else branch runs.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This sends the Windows identity of the current user along with every request,
                ' and applies only to a local endpoint.
                Me.UseDefaultCredentials = true
                ' The assignment just above goes through the shadowing UseDefaultCredentials
                ' setter, and that setter sets this flag to True. Resetting the flag here, after
                ' that call, keeps the choice unpinned. With the two lines swapped the flag would
                ' stay True, and the Url setter could never withdraw credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting URL the credential setting counts as the caller's
                ' choice from the outset, so later Url changes never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property is declared Shadows. Code that holds this object as a
        ''' SoapHttpClientProtocol or another base type sets the base Url directly and skips the
        ''' credential tracking below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter reads the base value directly. It is the same URL the base uses when
                ' it sends requests, whichever property was used to set it.
                Return MyBase.Url
            End Get
            Set
                ' AndAlso stops at the first False, so the new value is tested only when the
                ' current URL is local and the flag is False. Trace: the current host is localhost
                ' on 8080, the flag is False and the new host is elsewhere, so all three tests
                ' hold and credentials go off. A new host of localhost on 9000 fails the third
                ' test, and credentials stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly instead of the shadowing one, so the
                    ' flag stays False and later Url changes keep this decision open. Nothing here
                    ' turns credentials back on when the URL returns to a local one. Only an
                    ' explicit UseDefaultCredentials assignment does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check reads the URL
                ' still held by the base. Storing it first would make the first test look at the
                ' new URL instead of the old one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows, so setting the base property through a base-typed reference does not
        ''' record the value as explicit. A later Url change may then still turn default credentials
        ''' off.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The getter returns whatever the base holds, including a False that the Url
                ' setter wrote without passing through this property.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment pins the setting, even False or the value it already had. After
                ' this the Url setter leaves credentials alone for the life of the object.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive results in the event arguments. Reading a result after a failed or
        ''' cancelled call is up to the event argument classes.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        ''' <summary>
        ''' This event is raised only for calls begun through RegisterAsync. The blocking Register
        ''' method returns its Long directly and never raises it.
        ''' </summary>
        Public Event RegisterCompleted As RegisterCompletedEventHandler
        
        Public Event RegisterUpdateCompleted As RegisterUpdateCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached after GetLicenceAsync has started still sees that call's result.
        ''' OnGetLicenceOperationCompleted reads the handler list only when the completion arrives.
        ''' </summary>
        Public Event GetLicenceCompleted As GetLicenceCompletedEventHandler
        
        Public Event MarkLicenceDownloadedCompleted As MarkLicenceDownloadedCompletedEventHandler
        
        Public Event GetInstructionCompleted As GetInstructionCompletedEventHandler
        
        Public Event MarkInstructionDownloadedCompleted As MarkInstructionDownloadedCompletedEventHandler
        
        Public Event ErrorAddCompleted As ErrorAddCompletedEventHandler
        
        Public Event SendResponseCompleted As SendResponseCompletedEventHandler
        
        Public Event DownloadTokenValidateCompleted As DownloadTokenValidateCompletedEventHandler
        
        Public Event UpdaterValidateRegistrationCompleted As UpdaterValidateRegistrationCompletedEventHandler
        
        ''' <summary>
        ''' With several UpdaterGetVersionsAsync calls pending, the userState in the event arguments
        ''' is what pairs each DataSet with the call that asked for it.
        ''' </summary>
        Public Event UpdaterGetVersionsCompleted As UpdaterGetVersionsCompletedEventHandler
        
        Public Event UpdaterGetVersionsInReleaseCompleted As UpdaterGetVersionsInReleaseCompletedEventHandler
        
        Public Event UpdaterGetManifestCompleted As UpdaterGetManifestCompletedEventHandler
        
        ''' <summary>
        ''' If no handler is attached when an UpdaterGetVersionFileAsync call finishes,
        ''' OnUpdaterGetVersionFileOperationCompleted builds no event arguments. The downloaded
        ''' bytes are then not passed anywhere.
        ''' </summary>
        Public Event UpdaterGetVersionFileCompleted As UpdaterGetVersionFileCompletedEventHandler
        
        Public Event UpdaterPublisherCreateVersionFolderCompleted As UpdaterPublisherCreateVersionFolderCompletedEventHandler
        
        Public Event UpdaterPublisherCreateFolderCompleted As UpdaterPublisherCreateFolderCompletedEventHandler
        
        Public Event UpdaterPublisherSendFileCompleted As UpdaterPublisherSendFileCompletedEventHandler
        
        Public Event UpdaterPublishVersionCompleted As UpdaterPublishVersionCompletedEventHandler
        
        Public Event UpdaterPublishVersionInReleaseCompleted As UpdaterPublishVersionInReleaseCompletedEventHandler
        
        Public Event UpdaterUnPublishVersionCompleted As UpdaterUnPublishVersionCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive the String that UpdaterMarkUpdateInstalled returns.
        ''' UpdaterPublishVersion and UpdaterUnPublishVersion return Boolean instead.
        ''' </summary>
        Public Event UpdaterMarkUpdateInstalledCompleted As UpdaterMarkUpdateInstalledCompletedEventHandler
        
        Public Event DataBackupAddCompleted As DataBackupAddCompletedEventHandler
        
        Public Event DataBackupSendFragmentCompleted As DataBackupSendFragmentCompletedEventHandler
        
        ''' <summary>
        ''' The doubled word comes from adding Completed to the operation name
        ''' MarkDataBackupCompleted. The event reports that this request has finished, with its
        ''' outcome in the arguments.
        ''' </summary>
        Public Event MarkDataBackupCompletedCompleted As MarkDataBackupCompletedCompletedEventHandler
        
        Public Event MarkDataBackupCancelledCompleted As MarkDataBackupCancelledCompletedEventHandler
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction header the server dispatches on, and it
        ''' must match the service. With Literal use and Wrapped style, the request body is one
        ''' element named after the method in the given namespace. Each parameter becomes a child
        ''' element named after the parameter, so renaming a parameter in any method here changes
        ''' the wire format. The namespace strings must stay identical to the binding namespace on
        ''' the class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/HelloWorld", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' New Object(-1) {} is a zero-length argument array: Visual Basic takes the upper
            ' bound, so -1 means no elements. Invoke looks up the method by the name string, so
            ' that string must match this method's own name exactly.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            ' CType to String passes Nothing through unchanged. A reply that carries no value
            ' reaches the caller as Nothing rather than as an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Calls started through this overload carry Nothing as userState. Their completions
        ''' therefore hold no object that tells one such call from another.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Two calls pending at the same time with the same non-Nothing userState are rejected with
        ''' InvalidOperationException. Pass a distinct object per call to run calls in parallel and
        ''' to cancel them one by one through CancelAsync.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The callback delegate is created once and reused for every later call of this
            ' operation, including several pending at the same time. userState is what tells their
            ' completions apart.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                ' AddressOf Me binds the delegate to this proxy instance. A completion always
                ' comes back to this object's OnHelloWorldOperationCompleted and raises this
                ' object's event, even when several proxies exist.
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is posted back through the synchronization
            ' context current at this call. A call started on the Windows Forms UI thread
            ' therefore raises HelloWorldCompleted on that thread, and handlers may touch controls
            ' directly.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' SendOrPostCallback takes a single Object. The base therefore hands in the
        ''' InvokeCompletedEventArgs for the finished call typed as Object, and the cast below
        ''' restores its type.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' HelloWorldCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' event. When no handler is attached, the result is discarded without notice, and so
            ' is any error.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' A server fault or transport failure travels in invokeArgs.Error instead of being
                ' thrown. Cancelled is True when CancelAsync stopped the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is passed on as the whole array, not as the String answer
                ' alone. This method does no checking of Error or Cancelled, so handlers must test
                ' both before using the result.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The call blocks the calling thread until the server replies, and on the Windows Forms UI
        ''' thread that freezes the window for the duration. A server fault arrives as SoapException
        ''' and a network failure as WebException; no value is returned in either case. Long is
        ''' 64-bit and travels as xs:long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/Register", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Register(ByVal objRegistration As clsregistration) As Long
            ' Invoke returns the out values in an array whose element 0 is the return value. The
            ' objects in the argument array are matched to the parameters by position, so they
            ' must stay in the same order as the parameter list.
            Dim results() As Object = Me.Invoke("Register", New Object() {objRegistration})
            ' CType to Long maps a Nothing result to 0. A reply without a value would therefore
            ' look like the number 0 rather than an error.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' This overload forwards with Nothing as userState, and the two-argument overload below
        ''' does all the work.
        ''' </summary>
        Public Overloads Sub RegisterAsync(ByVal objRegistration As clsregistration)
            Me.RegisterAsync(objRegistration, Nothing)
        End Sub
        
        Public Overloads Sub RegisterAsync(ByVal objRegistration As clsregistration, ByVal userState As Object)
            If (Me.RegisterOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, and OnRegisterOperationCompleted is
                ' private. Only this proxy's asynchronous Register calls reach it.
                Me.RegisterOperationCompleted = AddressOf Me.OnRegisterOperationCompleted
            End If
            ' The one-element array follows Register's parameter list. The synchronous and
            ' asynchronous paths therefore put objRegistration under the same element name.
            Me.InvokeAsync("Register", New Object() {objRegistration}, Me.RegisterOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterOperationCompleted(ByVal arg As Object)
            ' RaiseEvent in Visual Basic makes its own Nothing check. This test spares the cast
            ' and the event-argument allocation when no handler is attached.
            If (Not (Me.RegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Long answer is not unpacked here. It stays in invokeArgs.Results for the
                ' event arguments to carry to the handler.
                RaiseEvent RegisterCompleted(Me, New RegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' objRegistration is the same element name as in Register, so both calls send the
        ''' registration object in the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/RegisterUpdate", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterUpdate(ByVal objRegistration As clsregistration) As Boolean
            Dim results() As Object = Me.Invoke("RegisterUpdate", New Object() {objRegistration})
            ' CType to Boolean turns a Nothing result into False. A reply with no value reads the
            ' same as an answer of False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub RegisterUpdateAsync(ByVal objRegistration As clsregistration)
            Me.RegisterUpdateAsync(objRegistration, Nothing)
        End Sub
        
        Public Overloads Sub RegisterUpdateAsync(ByVal objRegistration As clsregistration, ByVal userState As Object)
            ' RegisterAsync and RegisterUpdateAsync take the same clsregistration argument but
            ' keep separate callback fields. Their completions raise separate events and never
            ' mix.
            If (Me.RegisterUpdateOperationCompleted Is Nothing) Then
                Me.RegisterUpdateOperationCompleted = AddressOf Me.OnRegisterUpdateOperationCompleted
            End If
            ' The argument array has the same shape as in RegisterAsync. Only the method name and
            ' the callback field differ, and those choose the operation and the event raised.
            Me.InvokeAsync("RegisterUpdate", New Object() {objRegistration}, Me.RegisterUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The value inside invokeArgs.Results here is RegisterUpdate's Boolean, whereas
                ' RegisterCompleted carries Register's Long. The two events are not
                ' interchangeable.
                RaiseEvent RegisterUpdateCompleted(Me, New RegisterUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The licence comes back as a plain String that this proxy does not interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/GetLicence", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicence(ByVal lRegistration As Long) As String
            ' lRegistration is boxed as a Long and serialized as xs:long. Any 64-bit value fits,
            ' including the full range Register can return.
            Dim results() As Object = Me.Invoke("GetLicence", New Object() {lRegistration})
            ' The licence text is handed back exactly as received. A reply with no value comes
            ' back as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetLicenceAsync(ByVal lRegistration As Long)
            Me.GetLicenceAsync(lRegistration, Nothing)
        End Sub
        
        Public Overloads Sub GetLicenceAsync(ByVal lRegistration As Long, ByVal userState As Object)
            If (Me.GetLicenceOperationCompleted Is Nothing) Then
                Me.GetLicenceOperationCompleted = AddressOf Me.OnGetLicenceOperationCompleted
            End If
            ' The Long is boxed into the argument array here, and the boxed copy is what the base
            ' serializes. Later changes to the caller's own variable do not affect this request.
            Me.InvokeAsync("GetLicence", New Object() {lRegistration}, Me.GetLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLicenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The licence String stays inside invokeArgs.Results, and nothing in this method
                ' reads or checks it.
                RaiseEvent GetLicenceCompleted(Me, New GetLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lID is the element name sent to the server. Renaming the parameter changes the request
        ''' even though the value does not change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/MarkLicenceDownloaded", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkLicenceDownloaded(ByVal lID As Long) As Boolean
            ' Any Long is accepted. The proxy does not relate lID to values returned by GetLicence
            ' or by any other call.
            Dim results() As Object = Me.Invoke("MarkLicenceDownloaded", New Object() {lID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MarkLicenceDownloadedAsync(ByVal lID As Long)
            Me.MarkLicenceDownloadedAsync(lID, Nothing)
        End Sub
        
        Public Overloads Sub MarkLicenceDownloadedAsync(ByVal lID As Long, ByVal userState As Object)
            If (Me.MarkLicenceDownloadedOperationCompleted Is Nothing) Then
                Me.MarkLicenceDownloadedOperationCompleted = AddressOf Me.OnMarkLicenceDownloadedOperationCompleted
            End If
            ' Boxing copies the lID value into the array, so the request carries the value as it
            ' was when this line ran.
            Me.InvokeAsync("MarkLicenceDownloaded", New Object() {lID}, Me.MarkLicenceDownloadedOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkLicenceDownloadedOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarkLicenceDownloadedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkLicenceDownloadedCompleted(Me, New MarkLicenceDownloadedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlSerializer builds the returned clsInstruction from the response element. Members that
        ''' the XML does not fill keep whatever values the object gets on construction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/GetInstruction", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInstruction(ByVal lRegistration As Long) As clsInstruction
            Dim results() As Object = Me.Invoke("GetInstruction", New Object() {lRegistration})
            ' CType to clsInstruction is a reference conversion, so a Nothing result stays
            ' Nothing. Callers must test for it before reading members.
            Return CType(results(0),clsInstruction)
        End Function
        
        Public Overloads Sub GetInstructionAsync(ByVal lRegistration As Long)
            Me.GetInstructionAsync(lRegistration, Nothing)
        End Sub
        
        Public Overloads Sub GetInstructionAsync(ByVal lRegistration As Long, ByVal userState As Object)
            If (Me.GetInstructionOperationCompleted Is Nothing) Then
                Me.GetInstructionOperationCompleted = AddressOf Me.OnGetInstructionOperationCompleted
            End If
            ' Like GetLicenceAsync, this sends lRegistration as its only element. The completion
            ' goes to a separate field and raises GetInstructionCompleted.
            Me.InvokeAsync("GetInstruction", New Object() {lRegistration}, Me.GetInstructionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInstructionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInstructionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInstructionCompleted(Me, New GetInstructionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The shape matches MarkLicenceDownloaded: one Long under the element name lID and a
        ''' Boolean back. Only the SOAPAction and the method name differ, and those alone pick which
        ''' server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/MarkInstructionDownloaded", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkInstructionDownloaded(ByVal lID As Long) As Boolean
            Dim results() As Object = Me.Invoke("MarkInstructionDownloaded", New Object() {lID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub MarkInstructionDownloadedAsync(ByVal lID As Long)
            Me.MarkInstructionDownloadedAsync(lID, Nothing)
        End Sub
        
        Public Overloads Sub MarkInstructionDownloadedAsync(ByVal lID As Long, ByVal userState As Object)
            If (Me.MarkInstructionDownloadedOperationCompleted Is Nothing) Then
                Me.MarkInstructionDownloadedOperationCompleted = AddressOf Me.OnMarkInstructionDownloadedOperationCompleted
            End If
            ' This callback is separate from MarkLicenceDownloadedAsync's. Pending calls of both
            ' operations can run together without their completions crossing.
            Me.InvokeAsync("MarkInstructionDownloaded", New Object() {lID}, Me.MarkInstructionDownloadedOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkInstructionDownloadedOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarkInstructionDownloadedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkInstructionDownloadedCompleted(Me, New MarkInstructionDownloadedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The error object is serialized field by field by XmlSerializer. Only its public
        ''' read/write members travel.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/ErrorAdd", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ErrorAdd(ByVal objPribetiaError As clsPribetiaError) As Boolean
            ' The error object goes into the array by reference. XmlSerializer reads its public
            ' members while Invoke builds the request, before Invoke returns.
            Dim results() As Object = Me.Invoke("ErrorAdd", New Object() {objPribetiaError})
            ' A False here and a thrown SoapException are different outcomes. False is the
            ' server's own answer, while a fault never reaches this line.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ErrorAddAsync(ByVal objPribetiaError As clsPribetiaError)
            Me.ErrorAddAsync(objPribetiaError, Nothing)
        End Sub
        
        Public Overloads Sub ErrorAddAsync(ByVal objPribetiaError As clsPribetiaError, ByVal userState As Object)
            If (Me.ErrorAddOperationCompleted Is Nothing) Then
                Me.ErrorAddOperationCompleted = AddressOf Me.OnErrorAddOperationCompleted
            End If
            Me.InvokeAsync("ErrorAdd", New Object() {objPribetiaError}, Me.ErrorAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnErrorAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.ErrorAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ErrorAddCompleted(Me, New ErrorAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlSerializer serializes clsResponse the same way as the error object in ErrorAdd, under
        ''' the element name objResponse. The reply is a single Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/SendResponse", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendResponse(ByVal objResponse As clsResponse) As Boolean
            Dim results() As Object = Me.Invoke("SendResponse", New Object() {objResponse})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SendResponseAsync(ByVal objResponse As clsResponse)
            Me.SendResponseAsync(objResponse, Nothing)
        End Sub
        
        Public Overloads Sub SendResponseAsync(ByVal objResponse As clsResponse, ByVal userState As Object)
            If (Me.SendResponseOperationCompleted Is Nothing) Then
                Me.SendResponseOperationCompleted = AddressOf Me.OnSendResponseOperationCompleted
            End If
            Me.InvokeAsync("SendResponse", New Object() {objResponse}, Me.SendResponseOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendResponseOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendResponseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendResponseCompleted(Me, New SendResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The token is sent as given. This proxy never checks or alters it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/DownloadTokenValidate", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DownloadTokenValidate(ByVal sToken As String) As Boolean
            ' sToken goes into the request as an XML string. XmlSerializer escapes markup
            ' characters such as < and &, so they arrive as text rather than breaking the request.
            Dim results() As Object = Me.Invoke("DownloadTokenValidate", New Object() {sToken})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DownloadTokenValidateAsync(ByVal sToken As String)
            Me.DownloadTokenValidateAsync(sToken, Nothing)
        End Sub
        
        Public Overloads Sub DownloadTokenValidateAsync(ByVal sToken As String, ByVal userState As Object)
            If (Me.DownloadTokenValidateOperationCompleted Is Nothing) Then
                Me.DownloadTokenValidateOperationCompleted = AddressOf Me.OnDownloadTokenValidateOperationCompleted
            End If
            Me.InvokeAsync("DownloadTokenValidate", New Object() {sToken}, Me.DownloadTokenValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDownloadTokenValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DownloadTokenValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DownloadTokenValidateCompleted(Me, New DownloadTokenValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation names its number lRegistrationID, while GetLicence and GetInstruction
        ''' call theirs lRegistration. The element names differ on the wire even when the same value
        ''' is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterValidateRegistration", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterValidateRegistration(ByVal lRegistrationID As Long) As Boolean
            Dim results() As Object = Me.Invoke("UpdaterValidateRegistration", New Object() {lRegistrationID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdaterValidateRegistrationAsync(ByVal lRegistrationID As Long)
            Me.UpdaterValidateRegistrationAsync(lRegistrationID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterValidateRegistrationAsync(ByVal lRegistrationID As Long, ByVal userState As Object)
            If (Me.UpdaterValidateRegistrationOperationCompleted Is Nothing) Then
                Me.UpdaterValidateRegistrationOperationCompleted = AddressOf Me.OnUpdaterValidateRegistrationOperationCompleted
            End If
            Me.InvokeAsync("UpdaterValidateRegistration", New Object() {lRegistrationID}, Me.UpdaterValidateRegistrationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterValidateRegistrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterValidateRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterValidateRegistrationCompleted(Me, New UpdaterValidateRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet travels as XML and is rebuilt on the client, so callers read tables and
        ''' columns by the names the server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterGetVersions", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterGetVersions(ByVal lRegistrationID As Long) As System.Data.DataSet
            ' lRegistrationID is the only value sent. The DataSet comes back whole in one
            ' response, however many rows it holds.
            Dim results() As Object = Me.Invoke("UpdaterGetVersions", New Object() {lRegistrationID})
            ' Each call deserializes a new DataSet. Nothing is cached on the proxy, so every call
            ' makes its own round trip.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub UpdaterGetVersionsAsync(ByVal lRegistrationID As Long)
            Me.UpdaterGetVersionsAsync(lRegistrationID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterGetVersionsAsync(ByVal lRegistrationID As Long, ByVal userState As Object)
            If (Me.UpdaterGetVersionsOperationCompleted Is Nothing) Then
                Me.UpdaterGetVersionsOperationCompleted = AddressOf Me.OnUpdaterGetVersionsOperationCompleted
            End If
            Me.InvokeAsync("UpdaterGetVersions", New Object() {lRegistrationID}, Me.UpdaterGetVersionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterGetVersionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterGetVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterGetVersionsCompleted(Me, New UpdaterGetVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are Long, so a swap of lRegistrationID and lReleaseID compiles and is
        ''' sent unnoticed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterGetVersionsInRelease", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterGetVersionsInRelease(ByVal lRegistrationID As Long, ByVal lReleaseID As Long) As System.Data.DataSet
            ' The array order must match the parameter list, because that order decides which
            ' element name each of the two Long values goes under.
            Dim results() As Object = Me.Invoke("UpdaterGetVersionsInRelease", New Object() {lRegistrationID, lReleaseID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub UpdaterGetVersionsInReleaseAsync(ByVal lRegistrationID As Long, ByVal lReleaseID As Long)
            ' A call with three Long values compiles against the overload below, and the third
            ' value becomes userState rather than a further argument.
            Me.UpdaterGetVersionsInReleaseAsync(lRegistrationID, lReleaseID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterGetVersionsInReleaseAsync(ByVal lRegistrationID As Long, ByVal lReleaseID As Long, ByVal userState As Object)
            If (Me.UpdaterGetVersionsInReleaseOperationCompleted Is Nothing) Then
                Me.UpdaterGetVersionsInReleaseOperationCompleted = AddressOf Me.OnUpdaterGetVersionsInReleaseOperationCompleted
            End If
            Me.InvokeAsync("UpdaterGetVersionsInRelease", New Object() {lRegistrationID, lReleaseID}, Me.UpdaterGetVersionsInReleaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterGetVersionsInReleaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterGetVersionsInReleaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterGetVersionsInReleaseCompleted(Me, New UpdaterGetVersionsInReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The manifest comes back as a raw XmlNode rather than a typed object, so the caller walks
        ''' its structure itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterGetManifest", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterGetManifest(ByVal sVersionKey As String) As System.Xml.XmlNode
            ' sVersionKey is sent as plain text, and the proxy gives no meaning to its format.
            Dim results() As Object = Me.Invoke("UpdaterGetManifest", New Object() {sVersionKey})
            ' The XmlNode is returned as received. A Nothing result stays Nothing, so callers must
            ' test for it before walking the node.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub UpdaterGetManifestAsync(ByVal sVersionKey As String)
            Me.UpdaterGetManifestAsync(sVersionKey, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterGetManifestAsync(ByVal sVersionKey As String, ByVal userState As Object)
            If (Me.UpdaterGetManifestOperationCompleted Is Nothing) Then
                Me.UpdaterGetManifestOperationCompleted = AddressOf Me.OnUpdaterGetManifestOperationCompleted
            End If
            Me.InvokeAsync("UpdaterGetManifest", New Object() {sVersionKey}, Me.UpdaterGetManifestOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterGetManifestOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterGetManifestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterGetManifestCompleted(Me, New UpdaterGetManifestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is base64Binary, so the file arrives as base64 text and is decoded
        ''' whole into memory before this method returns. For example, 30,000,000 bytes travel as
        ''' 40,000,000 characters of XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterGetVersionFile", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterGetVersionFile(ByVal sVersion As String, ByVal sRelativeDir As String, ByVal sFilename As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The three strings go into the array in parameter order: version, relative directory,
            ' file name. All three are String, so a wrong order still compiles and sends each
            ' value under another element name.
            Dim results() As Object = Me.Invoke("UpdaterGetVersionFile", New Object() {sVersion, sRelativeDir, sFilename})
            ' The whole decoded file is returned as one Byte array, and nothing is written to disk
            ' here. A reply without a value yields Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub UpdaterGetVersionFileAsync(ByVal sVersion As String, ByVal sRelativeDir As String, ByVal sFilename As String)
            Me.UpdaterGetVersionFileAsync(sVersion, sRelativeDir, sFilename, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterGetVersionFileAsync(ByVal sVersion As String, ByVal sRelativeDir As String, ByVal sFilename As String, ByVal userState As Object)
            If (Me.UpdaterGetVersionFileOperationCompleted Is Nothing) Then
                Me.UpdaterGetVersionFileOperationCompleted = AddressOf Me.OnUpdaterGetVersionFileOperationCompleted
            End If
            Me.InvokeAsync("UpdaterGetVersionFile", New Object() {sVersion, sRelativeDir, sFilename}, Me.UpdaterGetVersionFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterGetVersionFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterGetVersionFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterGetVersionFileCompleted(Me, New UpdaterGetVersionFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdaterPublisherCreateVersionFolder, UpdaterPublisherCreateFolder,
        ''' UpdaterPublisherSendFile and the publish calls are separate requests. This class keeps
        ''' no state or order between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterPublisherCreateVersionFolder", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterPublisherCreateVersionFolder(ByVal sVersionDir As String) As String
            ' sVersionDir is sent as text, and the server's String reply comes straight back. This
            ' proxy does not read that reply.
            Dim results() As Object = Me.Invoke("UpdaterPublisherCreateVersionFolder", New Object() {sVersionDir})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdaterPublisherCreateVersionFolderAsync(ByVal sVersionDir As String)
            Me.UpdaterPublisherCreateVersionFolderAsync(sVersionDir, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterPublisherCreateVersionFolderAsync(ByVal sVersionDir As String, ByVal userState As Object)
            If (Me.UpdaterPublisherCreateVersionFolderOperationCompleted Is Nothing) Then
                Me.UpdaterPublisherCreateVersionFolderOperationCompleted = AddressOf Me.OnUpdaterPublisherCreateVersionFolderOperationCompleted
            End If
            Me.InvokeAsync("UpdaterPublisherCreateVersionFolder", New Object() {sVersionDir}, Me.UpdaterPublisherCreateVersionFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterPublisherCreateVersionFolderOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterPublisherCreateVersionFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterPublisherCreateVersionFolderCompleted(Me, New UpdaterPublisherCreateVersionFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three strings are matched to elements by position, so a swap of sRelativeDir and
        ''' sFolderName in the array still compiles but sends the wrong values under each name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterPublisherCreateFolder", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterPublisherCreateFolder(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFolderName As String) As String
            ' sVersionDir comes first here, as in UpdaterPublisherCreateVersionFolder, so the same
            ' value can be passed to both calls in the same position.
            Dim results() As Object = Me.Invoke("UpdaterPublisherCreateFolder", New Object() {sVersionDir, sRelativeDir, sFolderName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdaterPublisherCreateFolderAsync(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFolderName As String)
            Me.UpdaterPublisherCreateFolderAsync(sVersionDir, sRelativeDir, sFolderName, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterPublisherCreateFolderAsync(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFolderName As String, ByVal userState As Object)
            If (Me.UpdaterPublisherCreateFolderOperationCompleted Is Nothing) Then
                Me.UpdaterPublisherCreateFolderOperationCompleted = AddressOf Me.OnUpdaterPublisherCreateFolderOperationCompleted
            End If
            ' The argument array must follow the parameter order sVersionDir, sRelativeDir,
            ' sFolderName, as in the synchronous method above.
            Me.InvokeAsync("UpdaterPublisherCreateFolder", New Object() {sVersionDir, sRelativeDir, sFolderName}, Me.UpdaterPublisherCreateFolderOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterPublisherCreateFolderOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterPublisherCreateFolderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterPublisherCreateFolderCompleted(Me, New UpdaterPublisherCreateFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' aFile is sent as base64Binary in one request, about a third larger than the file itself:
        ''' 3,000,000 bytes become 4,000,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterPublisherSendFile", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterPublisherSendFile(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal aFile() As Byte) As String
            ' aFile is last in the array, after three String values whose order the compiler
            ' cannot check. All four values go in one request.
            Dim results() As Object = Me.Invoke("UpdaterPublisherSendFile", New Object() {sVersionDir, sRelativeDir, sFileName, aFile})
            ' The String reply is returned as is, and any status it carries has to be read by the
            ' caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdaterPublisherSendFileAsync(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFileName As String, ByVal aFile() As Byte)
            ' This overload forwards with Nothing as userState. An upload started this way cannot
            ' be told apart from another such upload in its completion.
            Me.UpdaterPublisherSendFileAsync(sVersionDir, sRelativeDir, sFileName, aFile, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterPublisherSendFileAsync(ByVal sVersionDir As String, ByVal sRelativeDir As String, ByVal sFileName As String, ByVal aFile() As Byte, ByVal userState As Object)
            If (Me.UpdaterPublisherSendFileOperationCompleted Is Nothing) Then
                Me.UpdaterPublisherSendFileOperationCompleted = AddressOf Me.OnUpdaterPublisherSendFileOperationCompleted
            End If
            ' The Byte array is placed in the argument array by reference, not copied. The request
            ' is built from the same array the caller holds.
            Me.InvokeAsync("UpdaterPublisherSendFile", New Object() {sVersionDir, sRelativeDir, sFileName, aFile}, Me.UpdaterPublisherSendFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterPublisherSendFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterPublisherSendFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterPublisherSendFileCompleted(Me, New UpdaterPublisherSendFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sVersionDir comes first and lRegistrationID second, and the argument array below follows
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterPublishVersion", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterPublishVersion(ByVal sVersionDir As String, ByVal lRegistrationID As Long) As Boolean
            ' The array is typed Object, so the compiler cannot catch a swap of the String and the
            ' Long here. The order must be checked against the parameter list by eye.
            Dim results() As Object = Me.Invoke("UpdaterPublishVersion", New Object() {sVersionDir, lRegistrationID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdaterPublishVersionAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long)
            Me.UpdaterPublishVersionAsync(sVersionDir, lRegistrationID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterPublishVersionAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long, ByVal userState As Object)
            If (Me.UpdaterPublishVersionOperationCompleted Is Nothing) Then
                Me.UpdaterPublishVersionOperationCompleted = AddressOf Me.OnUpdaterPublishVersionOperationCompleted
            End If
            Me.InvokeAsync("UpdaterPublishVersion", New Object() {sVersionDir, lRegistrationID}, Me.UpdaterPublishVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterPublishVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterPublishVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterPublishVersionCompleted(Me, New UpdaterPublishVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Long values go in the order lRegistrationID then lReleaseID, the same as in
        ''' UpdaterGetVersionsInRelease, with sVersionDir ahead of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterPublishVersionInRelease", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterPublishVersionInRelease(ByVal sVersionDir As String, ByVal lRegistrationID As Long, ByVal lReleaseID As Long) As Boolean
            Dim results() As Object = Me.Invoke("UpdaterPublishVersionInRelease", New Object() {sVersionDir, lRegistrationID, lReleaseID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdaterPublishVersionInReleaseAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long, ByVal lReleaseID As Long)
            Me.UpdaterPublishVersionInReleaseAsync(sVersionDir, lRegistrationID, lReleaseID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterPublishVersionInReleaseAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long, ByVal lReleaseID As Long, ByVal userState As Object)
            If (Me.UpdaterPublishVersionInReleaseOperationCompleted Is Nothing) Then
                Me.UpdaterPublishVersionInReleaseOperationCompleted = AddressOf Me.OnUpdaterPublishVersionInReleaseOperationCompleted
            End If
            Me.InvokeAsync("UpdaterPublishVersionInRelease", New Object() {sVersionDir, lRegistrationID, lReleaseID}, Me.UpdaterPublishVersionInReleaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterPublishVersionInReleaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterPublishVersionInReleaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterPublishVersionInReleaseCompleted(Me, New UpdaterPublishVersionInReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list and its order are the same as in UpdaterPublishVersion. Only the
        ''' SOAPAction and the method name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterUnPublishVersion", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterUnPublishVersion(ByVal sVersionDir As String, ByVal lRegistrationID As Long) As Boolean
            Dim results() As Object = Me.Invoke("UpdaterUnPublishVersion", New Object() {sVersionDir, lRegistrationID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdaterUnPublishVersionAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long)
            Me.UpdaterUnPublishVersionAsync(sVersionDir, lRegistrationID, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterUnPublishVersionAsync(ByVal sVersionDir As String, ByVal lRegistrationID As Long, ByVal userState As Object)
            If (Me.UpdaterUnPublishVersionOperationCompleted Is Nothing) Then
                Me.UpdaterUnPublishVersionOperationCompleted = AddressOf Me.OnUpdaterUnPublishVersionOperationCompleted
            End If
            Me.InvokeAsync("UpdaterUnPublishVersion", New Object() {sVersionDir, lRegistrationID}, Me.UpdaterUnPublishVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterUnPublishVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterUnPublishVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterUnPublishVersionCompleted(Me, New UpdaterUnPublishVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter order here is lRegistrationID then sVersionDir, the reverse of
        ''' UpdaterPublishVersion. Both argument arrays must keep the order of their own parameter
        ''' lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/UpdaterMarkUpdateInstalled", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdaterMarkUpdateInstalled(ByVal lRegistrationID As Long, ByVal sVersionDir As String) As String
            Dim results() As Object = Me.Invoke("UpdaterMarkUpdateInstalled", New Object() {lRegistrationID, sVersionDir})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdaterMarkUpdateInstalledAsync(ByVal lRegistrationID As Long, ByVal sVersionDir As String)
            Me.UpdaterMarkUpdateInstalledAsync(lRegistrationID, sVersionDir, Nothing)
        End Sub
        
        Public Overloads Sub UpdaterMarkUpdateInstalledAsync(ByVal lRegistrationID As Long, ByVal sVersionDir As String, ByVal userState As Object)
            If (Me.UpdaterMarkUpdateInstalledOperationCompleted Is Nothing) Then
                Me.UpdaterMarkUpdateInstalledOperationCompleted = AddressOf Me.OnUpdaterMarkUpdateInstalledOperationCompleted
            End If
            Me.InvokeAsync("UpdaterMarkUpdateInstalled", New Object() {lRegistrationID, sVersionDir}, Me.UpdaterMarkUpdateInstalledOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdaterMarkUpdateInstalledOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdaterMarkUpdateInstalledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdaterMarkUpdateInstalledCompleted(Me, New UpdaterMarkUpdateInstalledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nothing in this class enforces an order between DataBackupAdd, DataBackupSendFragment
        ''' and the two Mark calls. Each one is an independent request, and no state is kept here
        ''' between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/DataBackupAdd", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataBackupAdd(ByVal lRegistrationID As Long, ByVal sComments As String) As String
            ' lRegistrationID and sComments are sent in that order. sComments is free text, which
            ' XmlSerializer escapes for XML.
            Dim results() As Object = Me.Invoke("DataBackupAdd", New Object() {lRegistrationID, sComments})
            ' The reply is a String, while DataBackupSendFragment, MarkDataBackupCompleted and
            ' MarkDataBackupCancelled all take lDataBackupID as a Long. The proxy does no
            ' conversion between the two.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DataBackupAddAsync(ByVal lRegistrationID As Long, ByVal sComments As String)
            Me.DataBackupAddAsync(lRegistrationID, sComments, Nothing)
        End Sub
        
        Public Overloads Sub DataBackupAddAsync(ByVal lRegistrationID As Long, ByVal sComments As String, ByVal userState As Object)
            If (Me.DataBackupAddOperationCompleted Is Nothing) Then
                Me.DataBackupAddOperationCompleted = AddressOf Me.OnDataBackupAddOperationCompleted
            End If
            Me.InvokeAsync("DataBackupAdd", New Object() {lRegistrationID, sComments}, Me.DataBackupAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataBackupAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.DataBackupAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataBackupAddCompleted(Me, New DataBackupAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Each call carries one whole fragment as base64Binary inside a single request, so
        ''' fragment size sets request size. A 1,048,576-byte fragment becomes 1,398,104 characters,
        ''' which is 4 × ceil(1,048,576 / 3) = 4 × 349,526. All five values are passed on unchecked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/DataBackupSendFragment", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataBackupSendFragment(ByVal lDataBackupID As Long, ByVal lRegistrationID As Long, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal aFile() As Byte) As Boolean
            ' All four numbers are Long, so swapping lFragmentNo and lFragmentsTotal in this array
            ' still compiles. The fragment number would then be sent under the total's element
            ' name.
            Dim results() As Object = Me.Invoke("DataBackupSendFragment", New Object() {lDataBackupID, lRegistrationID, lFragmentsTotal, lFragmentNo, aFile})
            ' A False here is the server's answer for this one fragment. Faults never reach this
            ' line, because Invoke throws them.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DataBackupSendFragmentAsync(ByVal lDataBackupID As Long, ByVal lRegistrationID As Long, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, ByVal aFile() As Byte)
            ' This overload forwards with Nothing as userState, so fragments sent through it
            ' cannot be paired with their completions. The six-argument overload lets each
            ' fragment carry its own object, such as its number.
            Me.DataBackupSendFragmentAsync(lDataBackupID, lRegistrationID, lFragmentsTotal, lFragmentNo, aFile, Nothing)
        End Sub
        
        Public Overloads Sub DataBackupSendFragmentAsync(ByVal lDataBackupID As Long, ByVal lRegistrationID As Long, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, ByVal aFile() As Byte, ByVal userState As Object)
            If (Me.DataBackupSendFragmentOperationCompleted Is Nothing) Then
                Me.DataBackupSendFragmentOperationCompleted = AddressOf Me.OnDataBackupSendFragmentOperationCompleted
            End If
            ' The five values go in the same order as in DataBackupSendFragment. With four Long
            ' values in a row, only the names in the parameter list show which is which.
            Me.InvokeAsync("DataBackupSendFragment", New Object() {lDataBackupID, lRegistrationID, lFragmentsTotal, lFragmentNo, aFile}, Me.DataBackupSendFragmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataBackupSendFragmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.DataBackupSendFragmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataBackupSendFragmentCompleted(Me, New DataBackupSendFragmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This method returns a String, unlike MarkLicenceDownloaded and
        ''' MarkInstructionDownloaded, which return Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/MarkDataBackupCompleted", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkDataBackupCompleted(ByVal lDataBackupID As Long) As String
            Dim results() As Object = Me.Invoke("MarkDataBackupCompleted", New Object() {lDataBackupID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub MarkDataBackupCompletedAsync(ByVal lDataBackupID As Long)
            Me.MarkDataBackupCompletedAsync(lDataBackupID, Nothing)
        End Sub
        
        Public Overloads Sub MarkDataBackupCompletedAsync(ByVal lDataBackupID As Long, ByVal userState As Object)
            If (Me.MarkDataBackupCompletedOperationCompleted Is Nothing) Then
                Me.MarkDataBackupCompletedOperationCompleted = AddressOf Me.OnMarkDataBackupCompletedOperationCompleted
            End If
            Me.InvokeAsync("MarkDataBackupCompleted", New Object() {lDataBackupID}, Me.MarkDataBackupCompletedOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkDataBackupCompletedOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarkDataBackupCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkDataBackupCompletedCompleted(Me, New MarkDataBackupCompletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request has the same shape as MarkDataBackupCompleted: one Long under lDataBackupID
        ''' and a String back. Which one runs depends only on the SOAPAction and the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.pribetia.com/MarkDataBackupCancelled", RequestNamespace:="http://www.pribetia.com/", ResponseNamespace:="http://www.pribetia.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkDataBackupCancelled(ByVal lDataBackupID As Long) As String
            Dim results() As Object = Me.Invoke("MarkDataBackupCancelled", New Object() {lDataBackupID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub MarkDataBackupCancelledAsync(ByVal lDataBackupID As Long)
            Me.MarkDataBackupCancelledAsync(lDataBackupID, Nothing)
        End Sub
        
        Public Overloads Sub MarkDataBackupCancelledAsync(ByVal lDataBackupID As Long, ByVal userState As Object)
            If (Me.MarkDataBackupCancelledOperationCompleted Is Nothing) Then
                Me.MarkDataBackupCancelledOperationCompleted = AddressOf Me.OnMarkDataBackupCancelledOperationCompleted
            End If
            ' MarkDataBackupCancelledAsync and MarkDataBackupCompletedAsync may be pending at the
            ' same time for one lDataBackupID. This proxy neither prevents that nor orders their
            ' completions.
            Me.InvokeAsync("MarkDataBackupCancelled", New Object() {lDataBackupID}, Me.MarkDataBackupCancelledOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkDataBackupCancelledOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarkDataBackupCancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkDataBackupCancelledCompleted(Me, New MarkDataBackupCancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cancels only pending calls started with this same userState object. Their completed
        ''' events then report Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This forwards straight to the base, so calling it through this class or through a
            ' base-typed reference behaves the same.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This is called with both the current and the new URL from the Url setter, so it must not
        ''' change any state.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL of Nothing counts as not local, so no credentials are granted or withdrawn for
            ' it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning False here sends the constructor down its Else branch when the URL it
                ' reads back is missing, so the credential choice is pinned at once.
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException. That
            ' exception surfaces from the class constructor or from the Url setter, and the URL is
            ' not stored.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Worked cases: localhost on 8080 gives True. LOCALHOST on 1024 also gives True, since
            ' the compare ignores case and 1024 meets the bound. localhost on 1023 gives False,
            ' and a loopback IP literal on 8080 gives False, because only the host name is
            ' compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, and localhost on a port below 1024, ends here.
            Return false
        End Function
    End Class
    
End Namespace
