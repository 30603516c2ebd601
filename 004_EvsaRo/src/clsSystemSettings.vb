Imports System.Reflection
''' <summary>
''' One setting kept as text, with typed views over the same value and a saved original so Updated
''' can report edits.
''' </summary>
Public Class clsSystemSetting
    Public sKey As String
    Public sType As String
    Private psCurrentValue As String
    Private psOriginalValue As String

    ''' <summary>
    ''' Setting this also resets the original, so it suits loading; writes through StringValue or
    ''' the typed setters mark the setting Updated. For example, sCurrentValue '5' then NumericValue
    ''' 6 stores '6' and Updated becomes True.
    ''' </summary>
    Public Property sCurrentValue As String
        Get
            Return Me.psCurrentValue
        End Get
        Set(value As String)
            Me.psCurrentValue = value
            Me.psOriginalValue = Me.psCurrentValue

        End Set
    End Property

    Public Property StringValue As String
        Get
            Return Me.psCurrentValue
        End Get

        Set(value As String)
            Me.psCurrentValue = value
        End Set
    End Property

    Public Property NumericValue As Double
        Get
            Return Val(Me.psCurrentValue)
        End Get

        Set(value As Double)
            ' Invariant culture writes 2.5 as '2.5', which Val reads back because Val accepts only
            ' a period as decimal point.
            Me.psCurrentValue = value.ToString(System.Globalization.CultureInfo.InvariantCulture)

        End Set
    End Property

    Public Property BooleanValue As Boolean
        Get
            ' Only the exact text 'TRUE' reads as True; 'true' or 'Yes' read as False.
            Return IIf(Me.psCurrentValue = "TRUE", True, False)
        End Get

        Set(value As Boolean)
            Me.psCurrentValue = IIf(value = True, "TRUE", "FALSE")

        End Set
    End Property

    Public Property DateValue As Date
        Get
            Dim sShortValue As String = Format(psCurrentValue, "d")
            ' IsDate parses in the current culture; text that is not a date yields Nothing, which
            ' is Date.MinValue.
            If IsDate(psCurrentValue) Then
                Return psCurrentValue
            Else
                Return Nothing
            End If
        End Get

        Set(value As Date)
            ' Stored as the current culture's short date, so text written under one culture may
            ' not parse under another.
            Me.psCurrentValue = Format(value, "d").ToString

        End Set
    End Property

    Public ReadOnly Property DateShortValue As String
        Get
            Dim sShortValue As String = Format(psCurrentValue, "d")
            If IsDate(psCurrentValue) Then
                Return psCurrentValue
            Else
                Return Nothing
            End If
        End Get

    End Property

    Public ReadOnly Property Updated As Boolean
        Get
            Return IIf(psCurrentValue <> psOriginalValue, True, False)
        End Get

    End Property

End Class
''' <summary>
''' Loads every setting through DataAccess on construction and looks them up by key; also builds the
''' help file path in a help folder beside the executing assembly.
''' </summary>
Public Class clsSystemSettings
    Public colSettings As System.Collections.Generic.List(Of clsSystemSetting)
    Public sHelpFilePath As String
    Public Sub New()
        Dim bResult As Boolean

        bResult = Me.LoadAllSettings
        bResult = Me.GetHelpfilePath

    End Sub

    Public Function LoadAllSettings() As Boolean

        Return DataAccess.dbSystemSettingsLoad(Me)

    End Function

    Public dTransactionDate As Date

    Default ReadOnly Property Item(ByVal sKey As String) As clsSystemSetting

        Get

            ' Linear, case-insensitive match on sKey; the first match wins and an unknown key
            ' returns Nothing, so callers must check the result before using it.
            For Each objSetting As clsSystemSetting In colSettings
                If objSetting.sKey.ToUpper = sKey.ToUpper Then
                    Return objSetting
                End If
            Next objSetting

            Return Nothing

        End Get
    End Property
    Public Function GetHelpfilePath() As Boolean
        Dim sCommonPath As String
        sCommonPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        sHelpFilePath = sCommonPath & "\help\italaxnew.chm"

    End Function

End Class
