''' <summary>
''' Holds one client record as plain properties and moves it to and from the store through
''' clsClient. SaveClient and EditClient set msMode and run the same ordered length checks. They
''' turn missing optional text into empty strings and default an unset creation date to now. Then
''' they hand over to the private Save, which copies every field into a new clsClient and calls Add
''' or Edit according to that mode. GetClient and DeleteClient work from AccountNo alone: each first
''' asks dbValidateClient about the code, then loads into or deletes through a clsClient. Validation
''' failures and caught exceptions are reported through LogError with a False result.
''' </summary>
Public Class cClient
    ''' <summary>
    ''' Either "A" (set by SaveClient) or "E" (set by EditClient). Save reads it to choose between
    ''' Add and Edit, so it has to be set before Save runs, and only those two methods set it.
    ''' </summary>
    Private msMode As String
    Private g_AccountNo As String
    Private g_Surname As String
    Private g_Forename As String
    Private g_Contact As String
    Private g_Comments As String
    Private g_Address1 As String
    Private g_Address2 As String
    Private g_Address3 As String
    Private g_Address4 As String
    Private g_PhoneHome As String
    Private g_PhoneWork As String
    Private g_Mobile As String
    Private g_Fax As String
    Private g_Email As String
    Private g_FeeEarner As String
    Private g_ClientType As String
    ''' <summary>
    ''' Starts at the Date default, midnight on 1 January of year 1; SaveClient and EditClient treat
    ''' that value as unset and replace it with the current time.
    ''' </summary>
    Private g_dCreateDate As Date

    ''' <summary>
    ''' Only Forename and Surname start as empty strings; every other text field stays Nothing until
    ''' SaveClient or EditClient turns it into an empty string.
    ''' </summary>
    Public Sub New()
        g_Forename = ""
        g_Surname = ""
    End Sub
#Region "Properties"
    Public Property Forename() As String
        Set(ByVal value As String)
            g_Forename = value
        End Set
        Get
            Forename = g_Forename
        End Get
    End Property
    Public Property Surname() As String
        Set(ByVal value As String)
            g_Surname = value
        End Set
        Get
            Surname = g_Surname
        End Get
    End Property
    Public Property AccountNo() As String
        Set(ByVal value As String)
            g_AccountNo = value
        End Set
        Get
            AccountNo = g_AccountNo
        End Get
    End Property
    Public Property Contact() As String
        Set(ByVal value As String)
            g_Contact = value
        End Set
        Get
            Contact = g_Contact
        End Get
    End Property
    Public Property Comments() As String
        Set(ByVal value As String)
            g_Comments = value
        End Set
        Get
            Comments = g_Comments
        End Get
    End Property
    Public Property Address1() As String
        Set(ByVal value As String)
            g_Address1 = value
        End Set
        Get
            Address1 = g_Address1
        End Get
    End Property
    Public Property Address2() As String
        Set(ByVal value As String)
            g_Address2 = value
        End Set
        Get
            Address2 = g_Address2
        End Get
    End Property
    Public Property Address3() As String
        Set(ByVal value As String)
            g_Address3 = value
        End Set
        Get
            Address3 = g_Address3
        End Get
    End Property
    Public Property Address4() As String
        Set(ByVal value As String)
            g_Address4 = value
        End Set
        Get
            Address4 = g_Address4
        End Get
    End Property
    Public Property PhoneHome() As String
        Set(ByVal value As String)
            g_PhoneHome = value
        End Set
        Get
            PhoneHome = g_PhoneHome
        End Get
    End Property
    Public Property PhoneWork() As String
        Set(ByVal value As String)
            g_PhoneWork = value
        End Set
        Get
            PhoneWork = g_PhoneWork
        End Get
    End Property
    Public Property Mobile() As String
        Set(ByVal value As String)
            g_Mobile = value
        End Set
        Get
            Mobile = g_Mobile
        End Get
    End Property
    Public Property Fax() As String
        Set(ByVal value As String)
            g_Fax = value
        End Set
        Get
            Fax = g_Fax
        End Get
    End Property
    Public Property EMail() As String
        Set(ByVal value As String)
            g_Email = value
        End Set
        Get
            EMail = g_Email
        End Get
    End Property
    Public Property FeeEarner() As String
        Set(ByVal value As String)
            g_FeeEarner = value
        End Set
        Get
            FeeEarner = g_FeeEarner
        End Get
    End Property
    Public Property ClientType() As String
        Set(ByVal value As String)
            g_ClientType = value
        End Set
        Get
            ClientType = g_ClientType
        End Get
    End Property
    Public Property CreateDate() As Date
        Set(ByVal value As Date)
            g_dCreateDate = value
        End Set
        Get
            CreateDate = g_dCreateDate
        End Get
    End Property
    ''' <summary>
    ''' Reads and writes General.g_lSilent rather than a field of this object, so the value is not
    ''' per client: setting it through one instance changes what every other reader of that flag
    ''' sees.
    ''' </summary>
    Public Property Silent() As Boolean
        Set(ByVal value As Boolean)
            General.g_lSilent = value
        End Set
        Get
            Silent = General.g_lSilent
        End Get
    End Property
#End Region
#Region "Methods"
    ''' <summary>
    ''' Sets add mode first, then checks fields in a fixed order and stops at the first that fails,
    ''' logging only that message and returning False; when all pass it returns whatever Save
    ''' returns. Fields met before a failing one keep their Nothing-to-empty change, so a failed
    ''' call can still leave properties altered.
    ''' </summary>
    Public Function SaveClient() As Boolean
        msMode = "A" 'setting tha mode when new record is added
        ' In Visual Basic a Nothing string compares equal to "", so an AccountNo that was never
        ' set is rejected here too.
        If g_AccountNo = "" Then
            LogError("AccountNo must be provided!")
            SaveClient = False
            Exit Function
        End If
        ' Len counts characters, so "ABCDE12345" (10) passes and "ABCDE123456" (11) is rejected.
        If (Len(g_AccountNo) > 10) Then
            LogError("AccountNo no more than 10 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Surname = "" Then
            LogError("Surname must be provided!")
            SaveClient = False
            Exit Function
        End If
        If Len(g_Surname) > 40 Then
            LogError("Surname No more than 40 characters")
            SaveClient = False
            Exit Function
        End If
        'checking if these fields are populated and if it's not then populate empty strings in order to avoid DB update errors 
        If g_Forename Is Nothing Then
            g_Forename = ""
        End If
        ' The string was just made empty if it was Nothing, so an unset Forename has length 0 and
        ' passes; the same Nothing-then-length pattern repeats for each optional field below, each
        ' with its own limit.
        If Len(g_Forename) > 30 Then
            LogError("Forename no more than 30 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Contact Is Nothing Then
            g_Contact = ""
        End If
        If (Len(g_Contact) > 40) Then
            LogError("Contact no more than 40 characters")
            SaveClient = False
            Exit Function
        End If
        ' Comments is the only text field with no length limit; it is only turned from Nothing
        ' into an empty string.
        If g_Comments Is Nothing Then
            g_Comments = ""
        End If
        If g_Address1 Is Nothing Then
            g_Address1 = ""
        End If
        If Len(g_Address1) > 30 Then
            LogError("Address1 no more than 30 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Address2 Is Nothing Then
            g_Address2 = ""
        End If
        If Len(g_Address2) > 30 Then
            LogError("Address2 no more than 30 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Address3 Is Nothing Then
            g_Address3 = ""
        End If
        If Len(g_Address3) > 30 Then
            LogError("Address3 no more than 30 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Address4 Is Nothing Then
            g_Address4 = ""
        End If
        If Len(g_Address4) > 30 Then
            LogError("Address4 no more than 30 characters")
            SaveClient = False
            Exit Function
        End If
        If g_PhoneHome Is Nothing Then
            g_PhoneHome = ""
        End If
        If Len(g_PhoneHome) > 20 Then
            LogError("Homephone no more than 20 characters")
            SaveClient = False
            Exit Function
        End If
        If g_PhoneWork Is Nothing Then
            g_PhoneWork = ""
        End If
        If Len(g_PhoneWork) > 20 Then
            LogError("Workphone no more than 20 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Mobile Is Nothing Then
            g_Mobile = ""
        End If
        If Len(g_Mobile) > 20 Then
            LogError("MobileNo no more than 20 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Fax Is Nothing Then
            g_Fax = ""
        End If
        If Len(g_Fax) > 25 Then
            LogError("FaxNo no more than 25 characters")
            SaveClient = False
            Exit Function
        End If
        If g_Email Is Nothing Then
            g_Email = ""
        End If
        If Len(g_Email) > 25 Then
            LogError("EmailNo no more than 25 characters")
            SaveClient = False
            Exit Function
        End If
        If g_FeeEarner Is Nothing Then
            g_FeeEarner = ""
        End If
        ' FeeEarner and ClientType allow at most 5 characters, the tightest limit in this method.
        If Len(g_FeeEarner) > 5 Then
            LogError("FeeEarner no more than 5 characters")
            SaveClient = False
            Exit Function
        End If
        If g_ClientType Is Nothing Then
            g_ClientType = ""
        End If
        If Len(g_ClientType) > 5 Then
            LogError("ClientType no more than 5 characters")
            SaveClient = False
            Exit Function
        End If
        'checking the dates
        If Not IsDate(g_dCreateDate) Then
            g_dCreateDate = System.DateTime.Now
        ElseIf g_dCreateDate = CDate("00:00:00") Then
            ' An unset CreateDate equals CDate("00:00:00"), because a time-only value carries the
            ' date 1 January of year 1; so a record saved without a date gets the moment of
            ' saving, while a date that was set is kept unchanged.
            g_dCreateDate = System.DateTime.Now
        End If
        'checking the dates
        If g_dCreateDate = CDate("00:00:00") Then
            g_dCreateDate = System.DateTime.Now
        ElseIf Not IsDate(g_dCreateDate) Then
            SaveClient = False
            Exit Function
        End If
        ' Reached only when every check passed; Save calls Add because msMode is "A".
        SaveClient = Save()     'calling the save function
    End Function
    ''' <summary>
    ''' Applies the same checks, limits and defaults as SaveClient in the same order, but sets edit
    ''' mode so Save updates the record instead of adding one. The two methods share no code, so a
    ''' limit changed in one has to be changed in the other to keep adds and edits consistent.
    ''' </summary>
    Public Function EditClient() As Boolean
        msMode = "E" 'setting the mode when a record is edited
        If g_AccountNo = "" Then
            LogError("AccountNo must be provided!")
            EditClient = False
            Exit Function
        End If
        If (Len(g_AccountNo) > 10) Then
            LogError("AccountNo no more than 10 characters")
            EditClient = False
            Exit Function
        End If
        If g_Surname = "" Then
            LogError("Surname must be provided!")
            EditClient = False
            Exit Function
        End If
        If Len(g_Surname) > 40 Then
            LogError("Surname No more than 40 characters")
            EditClient = False
            Exit Function
        End If
        'checking if these fields are populated and if it's not then populate empty strings in order to avoid DB update errors 
        If g_Forename Is Nothing Then
            g_Forename = ""
        End If
        If Len(g_Forename) > 30 Then
            LogError("Forename no more than 30 characters")
            EditClient = False
            Exit Function
        End If
        If g_Contact Is Nothing Then
            g_Contact = ""
        End If
        If (Len(g_Contact) > 40) Then
            LogError("Contact no more than 40 characters")
            EditClient = False
            Exit Function
        End If
        If g_Comments Is Nothing Then
            g_Comments = ""
        End If
        If g_Address1 Is Nothing Then
            g_Address1 = ""
        End If
        If Len(g_Address1) > 30 Then
            LogError("Address1 no more than 30 characters")
            EditClient = False
            Exit Function
        End If
        If g_Address2 Is Nothing Then
            g_Address2 = ""
        End If
        If Len(g_Address2) > 30 Then
            LogError("Address2 no more than 30 characters")
            EditClient = False
            Exit Function
        End If
        If g_Address3 Is Nothing Then
            g_Address3 = ""
        End If
        If Len(g_Address3) > 30 Then
            LogError("Address3 no more than 30 characters")
            EditClient = False
            Exit Function
        End If
        If g_Address4 Is Nothing Then
            g_Address4 = ""
        End If
        If Len(g_Address4) > 30 Then
            LogError("Address4 no more than 30 characters")
            EditClient = False
            Exit Function
        End If
        If g_PhoneHome Is Nothing Then
            g_PhoneHome = ""
        End If
        If Len(g_PhoneHome) > 20 Then
            LogError("Homephone no more than 20 characters")
            EditClient = False
            Exit Function
        End If
        If g_PhoneWork Is Nothing Then
            g_PhoneWork = ""
        End If
        If Len(g_PhoneWork) > 20 Then
            LogError("Workphone no more than 20 characters")
            EditClient = False
            Exit Function
        End If
        If g_Mobile Is Nothing Then
            g_Mobile = ""
        End If
        If Len(g_Mobile) > 20 Then
            LogError("MobileNo no more than 20 characters")
            EditClient = False
            Exit Function
        End If
        If g_Fax Is Nothing Then
            g_Fax = ""
        End If
        If Len(g_Fax) > 25 Then
            LogError("FaxNo no more than 25 characters")
            EditClient = False
            Exit Function
        End If
        If g_Email Is Nothing Then
            g_Email = ""
        End If
        If Len(g_Email) > 25 Then
            LogError("EmailNo no more than 25 characters")
            EditClient = False
            Exit Function
        End If
        If g_FeeEarner Is Nothing Then
            g_FeeEarner = ""
        End If
        If Len(g_FeeEarner) > 5 Then
            LogError("FeeEarner no more than 5 characters")
            EditClient = False
            Exit Function
        End If
        If g_ClientType Is Nothing Then
            g_ClientType = ""
        End If
        If Len(g_ClientType) > 5 Then
            LogError("ClientType no more than 5 characters")
            EditClient = False
            Exit Function
        End If
        'checking the dates
        If Not IsDate(g_dCreateDate) Then
            g_dCreateDate = System.DateTime.Now
        ElseIf g_dCreateDate = CDate("00:00:00") Then
            ' As in SaveClient, an unset date becomes the current time, so editing a record whose
            ' CreateDate was never loaded or set stamps it with now.
            g_dCreateDate = System.DateTime.Now
        End If
        'checking the dates
        If g_dCreateDate = CDate("00:00:00") Then
            g_dCreateDate = System.DateTime.Now
        ElseIf Not IsDate(g_dCreateDate) Then
            EditClient = False
            Exit Function
        End If
        ' Save sees msMode "E" and calls Edit rather than Add.
        EditClient = Save
    End Function
    ''' <summary>
    ''' Copies every field into a fresh clsClient and passes it to Add or Edit. If either call
    ''' throws, the exception is logged and the function returns False, the default of its
    ''' unassigned return value.
    ''' </summary>
    Private Function Save() As Boolean
        Dim Client As New clsClient
        Client.sAccountNo = g_AccountNo
        Client.sSurname = g_Surname
        Client.sForename = g_Forename
        Client.sContact = g_Contact
        Client.sComments = g_Comments
        Client.sAddress1 = g_Address1
        Client.sAddress2 = g_Address2
        Client.sAddress3 = g_Address3
        Client.sAddress4 = g_Address4
        Client.sPhoneH = g_PhoneHome
        Client.sPhoneW = g_PhoneWork
        Client.sPhoneM = g_Mobile
        Client.sFax = g_Fax
        Client.sEmail = g_Email
        Client.sFeeEarner = g_FeeEarner
        Client.sClientType = g_ClientType
        Client.dTakeOn = g_dCreateDate
        Try
            ' Only "A" selects Add; any other msMode value, including Nothing, selects Edit.
            If msMode = "A" Then
                Save = Client.Add() 'if new record added- Call Add function that saves the data
            Else
                Save = Client.Edit() ' Else call the edit function to update record with this detials
            End If
        Catch ex As Exception
            ' Save was never assigned on this path, so the result is False.
            LogError(ex) ' Notify error
        End Try
    End Function
    ''' <summary>
    ''' Loads the record for AccountNo into this object. Returns True only when dbValidateClient
    ''' accepts the code and clsClient.Load succeeds; then every field, AccountNo included, is
    ''' replaced by the loaded values. On an invalid code or a False Load the fields are left as
    ''' they were and False is returned.
    ''' </summary>
    Public Function GetClient() As Boolean
        Dim sOur As String
        'First check that the client code exists:
        If Not dbValidateClient(g_AccountNo, sOur) Then
            LogError("The client code entered is not valid: " & g_AccountNo)
            GetClient = False
        Else
            ' Only this branch is guarded by Try; an exception thrown by dbValidateClient itself
            ' goes to the caller.
            Dim Client As New clsClient
            Try
                Dim Success As Boolean
                ' Load sets sAccountNo to the code and passes the object to dbClientLoad; only a
                ' True result lets the fields below be copied back.
                Success = Client.Load(g_AccountNo)
                If Success = True Then
                    g_AccountNo = Client.sAccountNo
                    g_Surname = Client.sSurname
                    g_Forename = Client.sForename
                    g_Contact = Client.sContact
                    g_Comments = Client.sComments
                    g_Address1 = Client.sAddress1
                    g_Address2 = Client.sAddress2
                    g_Address3 = Client.sAddress3
                    g_Address4 = Client.sAddress4
                    g_PhoneHome = Client.sPhoneH
                    g_PhoneWork = Client.sPhoneW
                    g_Mobile = Client.sPhoneM
                    g_Fax = Client.sFax
                    g_Email = Client.sEmail
                    g_FeeEarner = Client.sFeeEarner
                    g_ClientType = Client.sClientType
                    g_dCreateDate = Client.dTakeOn
                    GetClient = True
                    Exit Function
                End If
            Catch ex As Exception
                GetClient = False
                LogError(ex) ' Notify error
            End Try
            ' Reached when Load returned False or threw.
            GetClient = False
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Removes the record for AccountNo. After the same existence check as GetClient, it passes
    ''' dbClientDelete a clsClient holding only the account number, so no other field of this object
    ''' is used or cleared. Returns True only when dbClientDelete returns True.
    ''' </summary>
    Public Function DeleteClient() As Boolean

        Dim sOur As String
        'First check that the client code exists:
        If Not dbValidateClient(g_AccountNo, sOur) Then
            LogError("The client code entered is not valid: " & g_AccountNo)
            DeleteClient = False
        Else
            Dim Client As New clsClient
            Client.sAccountNo = g_AccountNo
            Try
                Dim Success As Boolean
                Success = dbClientDelete(Client)
                If Success = True Then
                    DeleteClient = True
                    Exit Function
                End If
            Catch ex As Exception
                DeleteClient = False
                LogError(ex) ' Notify error
            End Try
            ' Reached when dbClientDelete returned False or threw.
            DeleteClient = False
            Exit Function
        End If
    End Function

#End Region
End Class
