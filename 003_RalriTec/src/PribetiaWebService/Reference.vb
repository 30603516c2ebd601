' Declares the client-side types for an XML web service: four serializable record classes carried
' in its messages, one completed-event argument class per operation, and delegate types for some
' of the completion handlers. Each argument class is built from an Object array of returned values
' plus an error, a cancelled flag and caller state. Its Result property rethrows any stored
' failure before converting element 0 to that operation's return type. Handlers should therefore
' test Error and Cancelled before reading Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PribetiaWebService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.pribetia.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class clsregistration
        
        ''' <summary>
        ''' Every property in this record only reads or writes its private field, with no
        ''' validation; the XML serializer works through the public properties, so their names are
        ''' the element names it reads and writes, and renaming one changes the element name
        ''' expected in messages.
        ''' </summary>
        Private lIDField As Long
        
        Private sPracticeNameField As String
        
        Private sRegUserCodeField As String
        
        Private sRegPasswordField As String
        
        Private sAddressField As String
        
        Private sPhoneField As String
        
        Private sFaxField As String
        
        Private sEmailField As String
        
        Private sProductField As String
        
        Private sProductVersionField As String
        
        ''' <summary>
        ''' The three Date fields hold Date.MinValue until set, and the Long and Integer fields hold
        ''' 0, since value types have no empty state; an element missing from a message therefore
        ''' reads back as these defaults.
        ''' </summary>
        Private dRegistrationField As Date
        
        Private dAcquiredField As Date
        
        Private dLastLicenceRetrievalField As Date
        
        Private sPrincipleUserField As String
        
        Private iNoPCSField As Integer
        
        Private sUserSetupField As String
        
        Private sServerOSField As String
        
        Private sClientOSField As String
        
        ''' <summary>
        ''' iStatus is a plain Integer, so any number can be stored; unlike iInstructionType in
        ''' clsInstruction, no enumeration type is attached to it.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        Public Property lID() As Long
            Get
                ' Getters return the stored field directly; no property in this class computes,
                ' trims or checks anything.
                Return Me.lIDField
            End Get
            Set
                Me.lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sPracticeName() As String
            Get
                Return Me.sPracticeNameField
            End Get
            Set
                ' value is the implicit parameter of a VB Set block and is stored unchanged, so
                ' the string properties accept Nothing and empty text alike.
                Me.sPracticeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sRegUserCode() As String
            Get
                Return Me.sRegUserCodeField
            End Get
            Set
                Me.sRegUserCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sRegPassword() As String
            Get
                Return Me.sRegPasswordField
            End Get
            Set
                Me.sRegPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sAddress() As String
            Get
                Return Me.sAddressField
            End Get
            Set
                Me.sAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sPhone() As String
            Get
                Return Me.sPhoneField
            End Get
            Set
                Me.sPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sFax() As String
            Get
                Return Me.sFaxField
            End Get
            Set
                Me.sFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sEmail() As String
            Get
                Return Me.sEmailField
            End Get
            Set
                Me.sEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sProduct() As String
            Get
                Return Me.sProductField
            End Get
            Set
                Me.sProductField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sProductVersion() As String
            Get
                Return Me.sProductVersionField
            End Get
            Set
                Me.sProductVersionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dRegistration() As Date
            Get
                Return Me.dRegistrationField
            End Get
            Set
                Me.dRegistrationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dAcquired() As Date
            Get
                Return Me.dAcquiredField
            End Get
            Set
                Me.dAcquiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dLastLicenceRetrieval() As Date
            Get
                Return Me.dLastLicenceRetrievalField
            End Get
            Set
                Me.dLastLicenceRetrievalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sPrincipleUser() As String
            Get
                Return Me.sPrincipleUserField
            End Get
            Set
                Me.sPrincipleUserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iNoPCS() As Integer
            Get
                Return Me.iNoPCSField
            End Get
            Set
                Me.iNoPCSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sUserSetup() As String
            Get
                Return Me.sUserSetupField
            End Get
            Set
                Me.sUserSetupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sServerOS() As String
            Get
                Return Me.sServerOSField
            End Get
            Set
                Me.sServerOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sClientOS() As String
            Get
                Return Me.sClientOSField
            End Get
            Set
                Me.sClientOSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.pribetia.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class clsResponse
        
        ''' <summary>
        ''' Three Long identifiers and two strings make up this record; lRegistrationID and
        ''' lInstructionID are plain numbers, and nothing here ties them to any clsregistration or
        ''' clsInstruction object.
        ''' </summary>
        Private lIDField As Long
        
        Private lRegistrationIDField As Long
        
        Private lInstructionIDField As Long
        
        Private sCargo1Field As String
        
        Private sResponseDetailField As String
        
        '''<remarks/>
        Public Property lID() As Long
            Get
                Return Me.lIDField
            End Get
            Set
                Me.lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lRegistrationID() As Long
            Get
                Return Me.lRegistrationIDField
            End Get
            Set
                Me.lRegistrationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lInstructionID() As Long
            Get
                Return Me.lInstructionIDField
            End Get
            Set
                Me.lInstructionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sCargo1() As String
            Get
                ' sCargo1 is free text with no length or format check here; clsInstruction has a
                ' property of the same name, but the two classes share no code.
                Return Me.sCargo1Field
            End Get
            Set
                Me.sCargo1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sResponseDetail() As String
            Get
                Return Me.sResponseDetailField
            End Get
            Set
                Me.sResponseDetailField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.pribetia.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class clsPribetiaError
        
        ''' <summary>
        ''' lID, lRegistrationID and sPracticeName recur across the record classes, yet each class
        ''' declares its own copies; there is no common base class, so editing one class's member
        ''' leaves the others as they were.
        ''' </summary>
        Private lIDField As Long
        
        Private lRegistrationIDField As Long
        
        Private sPracticeNameField As String
        
        Private sCurrentUserField As String
        
        Private dErrorDateField As Date
        
        Private sTypeField As String
        
        ''' <summary>
        ''' lErrorNo is a Long, so error numbers beyond the Integer range still fit; sType above it
        ''' is free text rather than a coded value.
        ''' </summary>
        Private lErrorNoField As Long
        
        Private sShortDescriptionField As String
        
        Private sFullDescriptionField As String
        
        '''<remarks/>
        Public Property lID() As Long
            Get
                Return Me.lIDField
            End Get
            Set
                Me.lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lRegistrationID() As Long
            Get
                Return Me.lRegistrationIDField
            End Get
            Set
                Me.lRegistrationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sPracticeName() As String
            Get
                Return Me.sPracticeNameField
            End Get
            Set
                Me.sPracticeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sCurrentUser() As String
            Get
                Return Me.sCurrentUserField
            End Get
            Set
                Me.sCurrentUserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dErrorDate() As Date
            Get
                Return Me.dErrorDateField
            End Get
            Set
                Me.dErrorDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sType() As String
            Get
                Return Me.sTypeField
            End Get
            Set
                Me.sTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lErrorNo() As Long
            Get
                Return Me.lErrorNoField
            End Get
            Set
                Me.lErrorNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sShortDescription() As String
            Get
                Return Me.sShortDescriptionField
            End Get
            Set
                Me.sShortDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sFullDescription() As String
            Get
                Return Me.sFullDescriptionField
            End Get
            Set
                Me.sFullDescriptionField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.pribetia.example/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class clsInstruction
        
        ''' <summary>
        ''' Of the four record classes only this one carries an enumeration-typed property and a
        ''' Boolean flag; the other members follow the same field-and-property pattern.
        ''' </summary>
        Private lIDField As Long
        
        Private lRegistrationIDField As Long
        
        Private sPracticeNameField As String
        
        Private sDescriptionField As String
        
        Private sCargo1Field As String
        
        Private sCargo2Field As String
        
        Private sCargo3Field As String
        
        ''' <summary>
        ''' Global. resolves the enum from the root namespace, so a type of the same name in a
        ''' nearer namespace cannot be picked up instead; the XML serializer writes enum members by
        ''' name and throws for a numeric value that has no named member.
        ''' </summary>
        Private iInstructionTypeField As Global.RalriTec.PribetiaWebService.enumINSTRUCTIONTYPE
        
        ''' <summary>
        ''' bDownloaded defaults to False, so a record whose message omits the flag reads as not
        ''' downloaded.
        ''' </summary>
        Private bDownloadedField As Boolean
        
        '''<remarks/>
        Public Property lID() As Long
            Get
                Return Me.lIDField
            End Get
            Set
                ' lID here, as in the other record classes, is a Long with no uniqueness or range
                ' check in this code.
                Me.lIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lRegistrationID() As Long
            Get
                Return Me.lRegistrationIDField
            End Get
            Set
                Me.lRegistrationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sPracticeName() As String
            Get
                Return Me.sPracticeNameField
            End Get
            Set
                Me.sPracticeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sDescription() As String
            Get
                Return Me.sDescriptionField
            End Get
            Set
                Me.sDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sCargo1() As String
            Get
                Return Me.sCargo1Field
            End Get
            Set
                Me.sCargo1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sCargo2() As String
            Get
                Return Me.sCargo2Field
            End Get
            Set
                Me.sCargo2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sCargo3() As String
            Get
                Return Me.sCargo3Field
            End Get
            Set
                Me.sCargo3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property iInstructionType() As Global.RalriTec.PribetiaWebService.enumINSTRUCTIONTYPE
            Get
                Return Me.iInstructionTypeField
            End Get
            Set
                ' The setter accepts any value of the enum type, including numbers with no named
                ' member, because VB does not check enum ranges on assignment.
                Me.iInstructionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bDownloaded() As Boolean
            Get
                Return Me.bDownloadedField
            End Get
            Set
                Me.bDownloadedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the array of returned values passed to the constructor; within this class only
        ''' element 0 is read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly; exception, cancelled and userState go to
        ''' AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState for the
        ''' handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A VB constructor must call MyBase.New as its first statement, so the base state is
            ' set before results is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, or an InvalidOperationException when it was cancelled, so
                ' Result cannot hand back a value from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String runs VB's runtime string conversion: Nothing stays
                ' Nothing, a String passes through, and a boxed number such as 5 becomes "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RegisterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array reference is kept exactly as passed, and nothing here checks that it holds an
        ''' element 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If the stored array is Nothing or empty, Result throws once the failure checks pass,
            ' rather than returning 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Long gives 0 for a Nothing element and parses numeric text,
                ' so "42" becomes 42; text that is not a number throws InvalidCastException.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RegisterUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean turns Nothing into False and any nonzero number into True, so
                ' an absent value reads the same as a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Built like every other argument class here; GetLicenceCompletedEventHandler,
            ' declared at the end of this namespace, is the delegate whose handlers receive it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is converted to String only after the failure check; the text is
                ' returned as is, with no trimming or parsing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MarkLicenceDownloadedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Each read of Result repeats the failure check and the conversion; nothing is
                ' cached, so a handler that catches the exception once meets it again on the next
                ' read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetInstructionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' GetInstructionCompletedEventHandler below is the delegate paired with this class;
            ' UserState later returns the userState object given here, unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsInstruction
            Get
                Me.RaiseExceptionIfNecessary
                ' For a class type CType is a reference cast: the handler gets the very
                ' clsInstruction object stored in the array, Nothing passes through, and an object
                ' of another type throws InvalidCastException.
                Return CType(Me.results(0),clsInstruction)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MarkInstructionDownloadedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A string element must read as True, False or a number for the Boolean conversion
                ' to succeed; other text throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ErrorAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' ErrorAddCompletedEventHandler below receives this class; a True cancelled value
            ' given here makes Result throw InvalidOperationException instead of converting.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendResponseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DownloadTokenValidateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Paired with DownloadTokenValidateCompletedEventHandler below; as with the other
            ' Boolean results, Result throws rather than returning False when the call failed, so
            ' handlers should read Error first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterValidateRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' userState is passed through untouched, so a handler can use it to tell apart
            ' completions of calls that overlap.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterGetVersionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The failure check runs before the cast, so a failed call throws here even though
                ' the cast itself would accept a Nothing element.
                Me.RaiseExceptionIfNecessary
                ' DataSet is a reference type, so the cast returns the stored DataSet object
                ' itself; a handler that edits its tables changes what later reads of Result see.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterGetVersionsInReleaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Same DataSet cast as the class above; the two differ only in their type names,
                ' so a handler typed for one cannot receive the other.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterGetManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                ' XmlNode is abstract, so element 0 may be any node subclass such as an
                ' XmlElement; the cast accepts any of them and throws only for objects that are
                ' not nodes.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterGetVersionFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Byte() is cast as an array reference: the handler gets the same array, not a
                ' copy, and a Nothing element yields Nothing rather than an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterPublisherCreateVersionFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The three UpdaterPublisher argument classes all convert element 0 to String
                ' after the same check and differ only in their type names.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterPublisherCreateFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterPublisherSendFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterPublishVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This class and the two that follow differ only in name; each converts element 0
                ' to Boolean after the same failure check.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterPublishVersionInReleaseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterUnPublishVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdaterMarkUpdateInstalledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike MarkLicenceDownloaded and MarkInstructionDownloaded, whose results are
                ' Boolean, this Result is a String, so a handler must compare text rather than
                ' test a flag.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DataBackupAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' DataBackupAddCompletedEventHandler below receives this class; its String Result is
            ' converted from element 0 like the others.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DataBackupSendFragmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Paired with DataBackupSendFragmentCompletedEventHandler below; only element 0 is
                ' read, even if the array holds more values.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MarkDataBackupCompletedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' MarkDataBackupCompletedCompletedEventArgs and
                ' MarkDataBackupCancelledCompletedEventArgs both return String, and each has its
                ' own handler delegate below.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MarkDataBackupCancelledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The Cancelled flag checked here describes the asynchronous call itself; it is
                ' separate from whatever the operation named for cancelling does, and when set,
                ' Result throws InvalidOperationException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DataBackupAddCompletedEventHandler(ByVal sender As Object, ByVal e As DataBackupAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DataBackupSendFragmentCompletedEventHandler(ByVal sender As Object, ByVal e As DataBackupSendFragmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DownloadTokenValidateCompletedEventHandler(ByVal sender As Object, ByVal e As DownloadTokenValidateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ErrorAddCompletedEventHandler(ByVal sender As Object, ByVal e As ErrorAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetInstructionCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstructionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GetLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarkDataBackupCancelledCompletedEventHandler(ByVal sender As Object, ByVal e As MarkDataBackupCancelledCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarkDataBackupCompletedCompletedEventHandler(ByVal sender As Object, ByVal e As MarkDataBackupCompletedCompletedEventArgs)
    
End Namespace
