''' <summary>
''' A date entry that may be left empty (its box unticked). An empty from-date reads as 1 January
''' 1900 and an empty to-date (HighNull) as 1 January 2050, so a range filter left empty takes in
''' every date.
''' </summary>
Public Class datebox

    Private Shared ReadOnly dLowNull As New Date(1900, 1, 1)
    Private Shared ReadOnly dHighNull As New Date(2050, 1, 1)

    Private pbValidateRange As Boolean
    Private pbHighNull As Boolean
    Private pbInitToNull As Boolean

#Region "Properties"

    ''' <summary>
    ''' When set, a date outside the current period (system settings PERIODSTART to PERIODEND) is
    ''' refused when the box is left.
    ''' </summary>
    Public Property bValidateRange() As Boolean
        Get
            Return pbValidateRange
        End Get
        Set(ByVal value As Boolean)
            pbValidateRange = value
        End Set
    End Property

    ''' <summary>
    ''' An empty box reads as the high date (for the end of a range) rather than the low one.
    ''' </summary>
    Public Property HighNull() As Boolean
        Get
            Return pbHighNull
        End Get
        Set(ByVal value As Boolean)
            pbHighNull = value
        End Set
    End Property

    ''' <summary>
    ''' The box starts empty (and Reset empties it); otherwise it starts at today's date.
    ''' </summary>
    Public Property InitToNull() As Boolean
        Get
            Return pbInitToNull
        End Get
        Set(ByVal value As Boolean)
            pbInitToNull = value
        End Set
    End Property

    Public Property IsNullValue() As Boolean
        Get
            Return Not dtpDate.Checked
        End Get
        Set(ByVal value As Boolean)
            dtpDate.Checked = Not value
        End Set
    End Property

    ''' <summary>
    ''' The date entered, or the low or high date when the box is empty. Setting a date fills the
    ''' box.
    ''' </summary>
    Public Property DateValue() As Date
        Get
            If IsNullValue Then
                Return IIf(pbHighNull, dHighNull, dLowNull)
            End If
            Return dtpDate.Value.Date
        End Get
        Set(ByVal value As Date)
            If value < dtpDate.MinDate Then value = dtpDate.MinDate
            If value > dtpDate.MaxDate Then value = dtpDate.MaxDate
            dtpDate.Value = value
            dtpDate.Checked = True
        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Back to the starting state: empty when InitToNull, else today's date.
    ''' </summary>
    Public Sub Reset()
        If pbInitToNull Then
            IsNullValue = True
        Else
            DateValue = Today
        End If
    End Sub

    Private Sub datebox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Reset()
    End Sub

    Private Sub datebox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not pbValidateRange OrElse IsNullValue OrElse gobjSystemSettings Is Nothing Then Return

        Dim dStart As Date = gobjSystemSettings("PERIODSTART").DateValue
        Dim dEnd As Date = gobjSystemSettings("PERIODEND").DateValue
        If DateValue < dStart Or DateValue > dEnd Then
            clsMessage.ShowWarning("Date out of range", "The date must lie within the current period, " & Format(dStart, "d") & " to " & Format(dEnd, "d") & ".")
            e.Cancel = True
        End If
    End Sub

#End Region

End Class
