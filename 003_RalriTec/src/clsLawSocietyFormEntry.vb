''' <summary>
''' Two entry types extend clsLawSocietyFormEntry and only hold state for a form field. The single
''' kind keeps one string value, a second back value, a flag and two TextBox/Label pairs. The multi
''' kind keeps lists of values, text boxes and labels, plus an extra set of values and controls with
''' add and remove buttons, and an extra-page flag and title. No code here creates controls or moves
''' text between a control and its stored string, so callers must copy between TextBox and Value
''' themselves. Every property returns the stored field itself.
''' </summary>
Public Class clsLawSocietyFormEntrySingle
    Inherits clsLawSocietyFormEntry

#Region "Properties"

    'VALUE
    Private sValue As String
    ''' <summary>
    ''' Second value kept beside sValue for the back part of the entry; nothing here copies it to or
    ''' from sValue.
    ''' </summary>
    Private sValue_Back As String

    'SHOW BACK DATE ?
    Private bShowBackDateValue As Boolean

    'CONTROLS
    Private txtTextBox As TextBox
    Private lblLabel As Label
    Private txtTextBox_Back As TextBox
    Private lblLabel_Back As Label

#End Region

#Region "Properites for Single Entry"
    Public Property Value() As String
        Get
            Value = Me.sValue
        End Get
        Set(ByVal sValue As String)
            Me.sValue = sValue
        End Set
    End Property

    Public Property Value_Back() As String
        Get
            Value_Back = Me.sValue_Back
        End Get
        Set(ByVal sValue As String)
            Me.sValue_Back = sValue
        End Set
    End Property


    Public Property ShowBackDateValue() As Boolean
        Get
            ShowBackDateValue = Me.bShowBackDateValue
        End Get
        Set(ByVal bShowBackDateValue As Boolean)
            Me.bShowBackDateValue = bShowBackDateValue
        End Set
    End Property

    ''' <summary>
    ''' Returns the same TextBox instance that was assigned, so callers read and change the live
    ''' control through the entry.
    ''' </summary>
    Public Property TextBox() As TextBox
        Get
            TextBox = txtTextBox
        End Get
        Set(ByVal txtTextBox As TextBox)
            Me.txtTextBox = txtTextBox
        End Set
    End Property

    Public Property Label() As Label
        Get
            Label = lblLabel
        End Get
        Set(ByVal lblLabel As Label)
            Me.lblLabel = lblLabel
        End Set
    End Property

    Public Property TextBox_Back() As TextBox
        Get
            TextBox_Back = txtTextBox_Back
        End Get
        Set(ByVal txtTextBox_Back As TextBox)
            Me.txtTextBox_Back = txtTextBox_Back
        End Set
    End Property

    ''' <summary>
    ''' The setter parameter is named lblLabel but writes lblLabel_Back, so setting Label_Back
    ''' leaves the front label untouched.
    ''' </summary>
    Public Property Label_Back() As Label
        Get
            Label_Back = lblLabel_Back
        End Get
        Set(ByVal lblLabel As Label)
            Me.lblLabel_Back = lblLabel
        End Set
    End Property

#End Region

End Class

Public Class clsLawSocietyFormEntryMulti
    Inherits clsLawSocietyFormEntry
#Region "Properties"

    'VALUE
    Private sValue As New List(Of String)
    ''' <summary>
    ''' Count kept apart from the sValue list; nothing here keeps it equal to sValue.Count, so
    ''' callers must update both.
    ''' </summary>
    Private lMultiValueNumber As Long

    'CONTROLS
    Private txtTextBox As New List(Of TextBox)
    Private lblLabels As New List(Of Label)
    ''' <summary>
    ''' One label for the whole group, separate from the per-field lblLabels list.
    ''' </summary>
    Private lblLabel As Label

    'EXTRA VALUES
    Private sValueExtra As New List(Of String)
    ''' <summary>
    ''' Same as lMultiValueNumber but for sValueExtra; it is not tied to that list's length here.
    ''' </summary>
    Private lMultiValueNumberExtra As Long

    'EXTRA CONTROLS 
    Private txtTextBoxExtra As New List(Of TextBox)
    Private lblLabelExtra As New List(Of Label)
    ''' <summary>
    ''' Both buttons start as Nothing until set through ButtonExtraAdd and ButtonExtraRemove.
    ''' </summary>
    Private btnButtonExtraAdd, btnButtonExtraRemove As Button

    'EXTRA PAGE FOR ADDITIONAL FIELDS
    Private bMultiValueExtraPage As Boolean
    Private sMultiValueExtraPageTitle As String

#End Region

#Region "Properties for Multi Entry"

    ''' <summary>
    ''' Getter returns the live list, not a copy, so adding or removing through it changes this
    ''' entry directly.
    ''' </summary>
    Public Property Value() As List(Of String)
        Get
            Value = Me.sValue
        End Get
        Set(ByVal sValue As List(Of String))
            Me.sValue = sValue
        End Set
    End Property

    Public Property MultiValueNumber() As Long
        Get
            MultiValueNumber = Me.lMultiValueNumber
        End Get
        Set(ByVal lMultiValueNumber As Long)
            Me.lMultiValueNumber = lMultiValueNumber
        End Set
    End Property

    Public Property MultiValueExtraPage() As Boolean
        Get
            MultiValueExtraPage = Me.bMultiValueExtraPage
        End Get
        Set(ByVal bMultiValueExtraPage As Boolean)
            Me.bMultiValueExtraPage = bMultiValueExtraPage
        End Set
    End Property

    Public Property MultiValueExtraPageTitle() As String
        Get
            MultiValueExtraPageTitle = Me.sMultiValueExtraPageTitle
        End Get
        Set(ByVal sMultiValueExtraPageTitle As String)
            Me.sMultiValueExtraPageTitle = sMultiValueExtraPageTitle
        End Set
    End Property


    Public Property TextBox() As List(Of TextBox)
        Get
            TextBox = txtTextBox
        End Get
        Set(ByVal txtTextBox As List(Of TextBox))
            Me.txtTextBox = txtTextBox
        End Set
    End Property

    Public Property Labels() As List(Of Label)
        Get
            Labels = lblLabels
        End Get
        Set(ByVal lblLabels As List(Of Label))
            Me.lblLabels = lblLabels
        End Set
    End Property

    Public Property Label() As Label
        Get
            Label = lblLabel
        End Get
        Set(ByVal lblLabel As Label)
            Me.lblLabel = lblLabel
        End Set
    End Property

    ''' <summary>
    ''' Like Value, the extra list is returned by reference and shared with whoever set it.
    ''' </summary>
    Public Property ValueExtra() As List(Of String)
        Get
            ValueExtra = sValueExtra
        End Get
        Set(ByVal sValueExtra As List(Of String))
            Me.sValueExtra = sValueExtra
        End Set
    End Property

    Public Property MultiValueNumberExtra() As Long
        Get
            MultiValueNumberExtra = Me.lMultiValueNumberExtra
        End Get
        Set(ByVal lMultiValueNumberExtra As Long)
            Me.lMultiValueNumberExtra = lMultiValueNumberExtra
        End Set
    End Property

    Public Property TextBoxExtra() As List(Of TextBox)
        Get
            TextBoxExtra = txtTextBoxExtra
        End Get
        Set(ByVal txtTextBoxExtra As List(Of TextBox))
            Me.txtTextBoxExtra = txtTextBoxExtra
        End Set
    End Property

    Public Property LabelExtra() As List(Of Label)
        Get
            LabelExtra = lblLabelExtra
        End Get
        Set(ByVal lblLabelExtra As List(Of Label))
            Me.lblLabelExtra = lblLabelExtra
        End Set
    End Property

    Public Property ButtonExtraAdd() As Button
        Get
            ButtonExtraAdd = btnButtonExtraAdd
        End Get
        Set(ByVal btnButtonExtraAdd As Button)
            Me.btnButtonExtraAdd = btnButtonExtraAdd
        End Set
    End Property

    Public Property ButtonExtraRemove() As Button
        Get
            ButtonExtraRemove = btnButtonExtraRemove
        End Get
        Set(ByVal btnButtonExtraRemove As Button)
            Me.btnButtonExtraRemove = btnButtonExtraRemove
        End Set
    End Property

#End Region

End Class
