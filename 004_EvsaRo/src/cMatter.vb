''' <summary>
''' Holds one matter record as plain string and date fields, validates them, and hands them to a
''' clsMatter object for storage or fills them from one. Callers set the properties first. They then
''' call SaveMatter to add, EditMatter to update, GetMatter to load by MatterNo, or DeleteMatter to
''' remove. SaveMatter and EditMatter set msMode before calling the shared private Save, which
''' copies every field into clsMatter and picks Add or Edit from that mode. Each public action
''' returns True or False and reports failures through LogError instead of throwing. Validation may
''' leave Nothing fields replaced by empty strings even when it fails.
''' </summary>
Public Class cMatter

    ''' <summary>
    ''' SaveMatter sets this to "A" and EditMatter sets it to "E". Save reads it to choose between
    ''' clsMatter.Add and clsMatter.Edit, so it must be set before Save runs.
    ''' </summary>
    Private msMode As String

    Private g_ClAccountNo As String
    ''' <summary>
    ''' Starts as an empty string, unlike the other string fields, which start as Nothing.
    ''' </summary>
    Private g_MatterNo As String = ""
    Private g_Description As String
    Private g_Comments As String
    Private g_OurRef As String
    Private g_YourRef As String
    Private g_mType As String
    Private g_SubType As String
    Private g_Staff As String
    Private g_Current1 As String
    Private g_Current2 As String
    Private g_Deposit1 As String
    Private g_Deposit2 As String
    ''' <summary>
    ''' Left unassigned, this holds the default Date value (1 January 0001, midnight), which the
    ''' save paths treat as no date given.
    ''' </summary>
    Private g_CreateDate As Date

    Property AccountNo() As String
        Get
            Return g_ClAccountNo
        End Get
        Set(ByVal sAccountNo As String)
            g_ClAccountNo = sAccountNo
        End Set
    End Property

    Property MatterNo() As String
        Get
            Return g_MatterNo
        End Get
        Set(ByVal sMatterNo As String)
            g_MatterNo = sMatterNo
        End Set
    End Property

    Property Description() As String
        Get
            Return g_Description
        End Get
        Set(ByVal sDescription As String)
            g_Description = sDescription
        End Set
    End Property

    Property Comments() As String
        Get
            Return g_Comments
        End Get
        Set(ByVal sComments As String)
            g_Comments = sComments
        End Set
    End Property

    Property OurRef() As String
        Get
            Return g_OurRef
        End Get
        Set(ByVal sOurRef As String)
            g_OurRef = sOurRef
        End Set
    End Property

    Property YourRef() As String
        Get
            Return g_YourRef
        End Get
        Set(ByVal sYourRef As String)
            g_YourRef = sYourRef
        End Set
    End Property

    Property Type() As String
        Get
            Return g_mType
        End Get
        Set(ByVal sType As String)
            g_mType = sType
        End Set
    End Property

    Property SubType() As String
        Get
            Return g_SubType
        End Get
        Set(ByVal sSubType As String)
            g_SubType = sSubType
        End Set
    End Property

    Property Staff() As String
        Get
            Return g_Staff
        End Get
        Set(ByVal sStaff As String)
            g_Staff = sStaff
        End Set
    End Property

    Property Current1() As String
        Get
            Return g_Current1
        End Get
        Set(ByVal sCurrent1 As String)
            g_Current1 = sCurrent1
        End Set
    End Property

    Property Current2() As String
        Get
            Return g_Current2
        End Get
        Set(ByVal sCurrent2 As String)
            g_Current2 = sCurrent2
        End Set
    End Property

    Property Deposit1() As String
        Get
            Return g_Deposit1
        End Get
        Set(ByVal sDeposit1 As String)
            g_Deposit1 = sDeposit1
        End Set
    End Property

    Property Deposit2() As String
        Get
            Return g_Deposit2
        End Get
        Set(ByVal sDeposit2 As String)
            g_Deposit2 = sDeposit2
        End Set
    End Property

    Property CreateDate() As Date
        Get
            Return g_CreateDate
        End Get
        Set(ByVal dCreateDate As Date)
            g_CreateDate = dCreateDate
        End Set
    End Property

    Property Silent() As Boolean
        Get
            Return g_lSilent
        End Get
        Set(ByVal lSilent As Boolean)
            g_lSilent = lSilent
        End Set
    End Property

    'parameters: sAccountNo (Client Account #, maxlength=10, mandatory), sMatterNo (maxlength=10), sDescription (maxlength=60),
    '                         sComments, sOurRef(maxlength=20), sYourRef (maxlength=20),
    '                         sTypeCode(maxlength=5), sSubTypeCode(maxlength=5), sStaffCode (maxlength=5)
    '                         sCurrent1(maxlength=10), sCurrent2(maxlength=10), sDeposit1(maxlength=10), 
    '                         sDeposit2(maxlength=10), dCreate
    Function SaveMatter() As Boolean
        ' Setting the mode here makes Save call clsMatter.Add for this path.
        msMode = "A" 'we consider it "Add" mode

        ' A Nothing account compares equal to "" in Visual Basic, so both an unset and an empty
        ' AccountNo stop here with False. The function then ends, because every other step sits in
        ' the Else branch.
        If g_ClAccountNo = "" Then
            SaveMatter = False

            LogError("AccountNo must be provided!")
        Else
            ' The fields are checked one at a time in this order, and the first too-long value
            ' logs its message and returns False. For example, a 60-character Description passes
            ' and a 61-character one fails. Fields checked before the failure may already have had
            ' Nothing replaced by "".
            If Len(g_ClAccountNo) > 10 Then
                LogError("AccountNo no more than 10 characters!")
                SaveMatter = False
                Exit Function
            End If
            ' Len treats Nothing as length 0, so this replacement does not change the length test.
            ' It makes sure the storage object receives an empty string rather than Nothing.
            If g_MatterNo Is Nothing Then
                g_MatterNo = ""
            End If
            If Len(g_MatterNo) > 10 Then
                LogError("MatterNo no more than 10 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Description Is Nothing Then
                g_Description = ""
            End If
            If Len(g_Description) > 60 Then
                LogError("Description no more than 60 characters")
                SaveMatter = False
                Exit Function
            End If
            ' Comments are only normalized; no length limit is applied.
            If g_Comments Is Nothing Then
                g_Comments = ""
            End If

            If g_OurRef Is Nothing Then
                g_OurRef = ""
            End If
            If Len(g_OurRef) > 20 Then
                LogError("Ourref no more than 20 characters")
                SaveMatter = False
                Exit Function
            End If

            If g_YourRef Is Nothing Then
                g_YourRef = ""
            End If
            If Len(g_YourRef) > 20 Then
                LogError("Yourref no more than 20 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_mType Is Nothing Then
                g_mType = ""
            End If
            If Len(g_mType) > 5 Then
                LogError("MatterType no more than 5 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_SubType Is Nothing Then
                g_SubType = ""
            End If
            If Len(g_SubType) > 5 Then
                LogError("SubType no more than 5 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Staff Is Nothing Then
                g_Staff = ""
            End If
            If Len(g_Staff) > 5 Then
                LogError("StaffCode no more than 5 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Current1 Is Nothing Then
                g_Current1 = ""
            End If
            If Len(g_Current1) > 10 Then
                LogError("Current1 no more than 10 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Current2 Is Nothing Then
                g_Current2 = ""
            End If
            If Len(g_Current2) > 10 Then
                LogError("Current2 no more than 10 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Deposit1 Is Nothing Then
                g_Deposit1 = ""
            End If
            If Len(g_Deposit1) > 10 Then
                LogError("Deposit1 no more than 10 characters")
                SaveMatter = False
                Exit Function
            End If
            If g_Deposit2 Is Nothing Then
                g_Deposit2 = ""
            End If
            If Len(g_Deposit2) > 10 Then
                LogError("Deposit2 no more than 10 characters")
                SaveMatter = False
                Exit Function
            End If
            ' Both date blocks replace the default Date value with the current time, so a matter
            ' saved without a CreateDate is stamped with the moment of saving. A date that was set
            ' explicitly passes through unchanged.
            If Not IsDate(g_CreateDate) Then
                g_CreateDate = Date.Now()
            ElseIf g_CreateDate = CDate(Nothing) Then
                g_CreateDate = Date.Now()
            End If
            If g_CreateDate = CDate(Nothing) Then
                g_CreateDate = Date.Now()
            ElseIf Not IsDate(g_CreateDate) Then  'check if the date entered is a date
                SaveMatter = False
                Exit Function
            End If

            ' Reached only when every check passed; the result of the add performed in Save
            ' becomes the result of this function.
            SaveMatter = Save()
        End If
    End Function

    Function EditMatter() As Boolean
        ' Setting the mode here makes Save call clsMatter.Edit.
        msMode = "E" 'we consider it "Edit" mode

        Dim sCompleteMatter As String

        ' The matter must already pass dbValidateMatter, whose second argument receives the value
        ' that the client check below compares with AccountNo.
        If Not dbValidateMatter(g_MatterNo, sCompleteMatter) Then
            LogError("The matter code entered is not valid: " & g_MatterNo)
            EditMatter = False
            Exit Function
        End If

        ' Normalizing to "" first means ToUpper below is only ever called on a real string.
        If g_ClAccountNo Is Nothing Then
            g_ClAccountNo = ""
        End If
        ' The client check is optional: with an empty AccountNo any valid matter is accepted.
        ' Otherwise the comparison ignores case, so "abc01" matches "ABC01".
        If g_ClAccountNo <> "" Then
            If g_ClAccountNo.ToUpper <> sCompleteMatter.ToUpper Then
                LogError("The client\matter code combination entered is not valid: " & g_ClAccountNo & "/" & g_MatterNo)
                EditMatter = False
                Exit Function
            End If
        End If

        ' From here the checks mirror SaveMatter, except that AccountNo and MatterNo are not
        ' length-checked. An empty AccountNo is passed on to Save as "".
        If g_Description Is Nothing Then
            g_Description = ""
        End If
        If Len(g_Description) > 60 Then
            LogError("Description no more than 60 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Comments Is Nothing Then
            g_Comments = ""
        End If
        If g_OurRef Is Nothing Then
            g_OurRef = ""
        End If
        If Len(g_OurRef) > 20 Then
            LogError("Ourref no more than 20 characters")
            EditMatter = False
            Exit Function
        End If

        If g_YourRef Is Nothing Then
            g_YourRef = ""
        End If
        If Len(g_YourRef) > 20 Then
            LogError("Yourref no more than 20 characters")
            EditMatter = False
            Exit Function
        End If

        If g_mType Is Nothing Then
            g_mType = ""
        End If
        If Len(g_mType) > 5 Then
            LogError("MatterType no more than 5 characters")
            EditMatter = False
            Exit Function
        End If
        If g_SubType Is Nothing Then
            g_SubType = ""
        End If
        If Len(g_SubType) > 5 Then
            LogError("SubType no more than 5 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Staff Is Nothing Then
            g_Staff = ""
        End If
        If Len(g_Staff) > 5 Then
            LogError("StaffCode no more than 5 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Current1 Is Nothing Then
            g_Current1 = ""
        End If
        If Len(g_Current1) > 10 Then
            LogError("Current1 no more than 10 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Current2 Is Nothing Then
            g_Current2 = ""
        End If
        If Len(g_Current2) > 10 Then
            LogError("Current2 no more than 10 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Deposit1 Is Nothing Then
            g_Deposit1 = ""
        End If
        If Len(g_Deposit1) > 10 Then
            LogError("Deposit1 no more than 10 characters")
            EditMatter = False
            Exit Function
        End If
        If g_Deposit2 Is Nothing Then
            g_Deposit2 = ""
        End If
        If Len(g_Deposit2) > 10 Then
            LogError("Deposit2 no more than 10 characters")
            EditMatter = False
            Exit Function
        End If
        ' As in SaveMatter, an unset CreateDate becomes the current time, so an edit made without
        ' first loading the record sends the edit time as the create date.
        If Not IsDate(g_CreateDate) Then
            g_CreateDate = Date.Now()
        ElseIf g_CreateDate = CDate(Nothing) Then
            g_CreateDate = Date.Now()
        End If
        If g_CreateDate = CDate(Nothing) Then
            g_CreateDate = Date.Now()
        ElseIf Not IsDate(g_CreateDate) Then  'check if the date entered is a date
            EditMatter = False
            Exit Function
        End If

        ' Every field goes to clsMatter.Edit, and any the caller never set arrive as empty
        ' strings, so loading the record first with GetMatter keeps the stored values for fields
        ' that are not being changed.
        EditMatter = Save()

    End Function

    ''' <summary>
    ''' Shared by SaveMatter and EditMatter. It does no validation of its own and relies on the
    ''' caller having normalized the fields and set msMode.
    ''' </summary>
    Private Function Save() As Boolean
        ' A fresh clsMatter is filled with every field on each call, so nothing carries over
        ' between saves through this object.
        Dim ValuesToSave As New clsMatter
        ValuesToSave.sAccountNo = g_ClAccountNo
        ValuesToSave.sMatterNo = g_MatterNo
        ValuesToSave.sDescription = g_Description
        ValuesToSave.sComments = g_Comments
        ValuesToSave.sOurRef = g_OurRef
        ValuesToSave.sYourref = g_YourRef
        ValuesToSave.sType = g_mType
        ValuesToSave.sSubType = g_SubType
        ValuesToSave.sStaff = g_Staff
        ValuesToSave.sCurrent1 = g_Current1
        ValuesToSave.sCurrent2 = g_Current2
        ValuesToSave.sDeposit1 = g_Deposit1
        ValuesToSave.sDeposit2 = g_Deposit2
        ValuesToSave.dCreate = g_CreateDate

        Try
            ' Any msMode other than "A" takes the Edit branch.
            If msMode = "A" Then
                Return ValuesToSave.Add
            Else
                Return ValuesToSave.Edit
            End If
        Catch ex As Exception
            Save = False
            LogError(ex)
            Exit Function
        End Try

    End Function

    'parameter: sMatterNo
    Function GetMatter() As Boolean
        ' Uses MatterNo, plus AccountNo as an optional cross-check, and on success overwrites the
        ' other fields with the stored record.
        Dim sCompleteMatter As String

        ' Uses the same validation and client check as EditMatter, so a mismatched AccountNo
        ' returns False and leaves all fields untouched.
        If Not dbValidateMatter(g_MatterNo, sCompleteMatter) Then
            LogError("The matter code entered is not valid: " & g_MatterNo)
            GetMatter = False
            Exit Function
        End If

        If g_ClAccountNo Is Nothing Then
            g_ClAccountNo = ""
        End If
        If g_ClAccountNo <> "" Then
            If g_ClAccountNo.ToUpper <> sCompleteMatter.ToUpper Then
                LogError("The client\matter code combination entered is not valid: " & g_ClAccountNo & "/" & g_MatterNo)
                GetMatter = False
                Exit Function
            End If
        End If

        Dim clsMatt As New clsMatter
        Try
            ' Values are copied only when Load returns True. AccountNo is replaced too, so after
            ' success it holds the stored account even if the caller left it empty, while MatterNo
            ' keeps the caller's value.
            If clsMatt.Load(g_MatterNo) = True Then
                g_ClAccountNo = clsMatt.sAccountNo
                g_Description = clsMatt.sDescription
                g_Comments = clsMatt.sComments
                g_OurRef = clsMatt.sOurRef
                g_YourRef = clsMatt.sYourref
                g_mType = clsMatt.sType
                g_SubType = clsMatt.sSubType
                g_Staff = clsMatt.sStaff
                g_Current1 = clsMatt.sCurrent1
                g_Current2 = clsMatt.sCurrent2
                g_Deposit1 = clsMatt.sDeposit1
                g_Deposit2 = clsMatt.sDeposit2
                g_CreateDate = clsMatt.dCreate
                GetMatter = True
                Exit Function
            End If
        Catch ex As Exception
            GetMatter = False
            LogError(ex)
            Exit Function
        End Try

        ' Reached when Load returns False without throwing. Nothing is logged in that case, and
        ' the fields keep their earlier values.
        GetMatter = False
    End Function

    'parameter: sMatterNo, sAccountNo (Client Account #),
    Function DeleteMatter() As Boolean
        ' Applies the same matter validation and optional client check as GetMatter before
        ' anything is deleted.
        Dim sCompleteMatter As String

        If Not dbValidateMatter(g_MatterNo, sCompleteMatter) Then
            LogError("The matter code entered is not valid: " & g_MatterNo)
            DeleteMatter = False
            Exit Function
        End If

        If g_ClAccountNo Is Nothing Then
            g_ClAccountNo = ""
        End If
        If g_ClAccountNo <> "" Then
            If g_ClAccountNo.ToUpper <> sCompleteMatter.ToUpper Then
                LogError("The client\matter code combination entered is not valid: " & g_ClAccountNo & "/" & g_MatterNo)
                DeleteMatter = False
                Exit Function
            End If
        End If


        Dim clsMatt As New clsMatter
        ' Only the matter number is placed on the object handed to dbMatterDelete; the account is
        ' used solely for the check above.
        clsMatt.sMatterNo = g_MatterNo
        Try
            If dbMatterDelete(clsMatt) = True Then
                DeleteMatter = True
                Exit Function
            End If
        Catch ex As Exception
            DeleteMatter = False
            LogError(ex)
            Exit Function
        End Try

        ' A False from dbMatterDelete gives False without a log entry, unlike the validation and
        ' exception paths.
        DeleteMatter = False
    End Function

End Class
