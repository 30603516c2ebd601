''' <summary>
''' A Law Society return form (spLawSocietyFormLoad) with its entries (spLawSocietyFormEntryLoad).
''' frmLawSocietyForm builds its screen from the entries and fills a copy of the Word template.
''' </summary>
Public Class clsLawSocietyForm

#Region "Properties"

    Public Property ID As Long
    Public Property Description As String
    Public Property TemplateFileName As String
    Public Property DefaultOutputFileName As String
    Public Property StoredProcedure As String
    Public Property PageHeader As String
    Public Property FromDateToken As String
    Public Property ToDateToken As String

    ''' <summary>
    ''' The entries in the order the procedure returns them; check boxes of one group share an entry.
    ''' </summary>
    Public udtEntries As New List(Of clsLawSocietyFormEntry)

#End Region

#Region "Methods"

    Public Function Load() As Boolean
        udtEntries.Clear()
        If Not DataAccess.dbLawSocietyFormLoad(Me) Then Return False
        Return DataAccess.dbLawSocietyFormEntryLoad(ID, udtEntries)
    End Function

    ''' <summary>
    ''' The template is kept in the report library folder, beside the report files.
    ''' </summary>
    Public Function getTemplateFilePath() As String
        Return gobjConfigSettings.sReportLibrary & TemplateFileName
    End Function

#End Region

End Class

''' <summary>
''' What every entry of a Law Society form has: its caption, the token it replaces in the template
''' and how the value is padded (the filler).
''' </summary>
Public MustInherit Class clsLawSocietyFormEntry

#Region "Properties"

    Public Property ID As Long
    Public Property Description As String
    Public Property Token As String
    Public Property ParameterName As String
    Public Property MaxInputSize As Integer
    Public Property AddVerticalSpaceAfter As Boolean
    Public Property AddFiller As Boolean
    Public Property FillerString As String
    Public Property FillerOrientation As String
    Public Property FillerTotalSize As Integer
    Public Property FillerPrefixSize As Integer

#End Region

End Class

''' <summary>
''' A caption line on the form, with no value.
''' </summary>
Public Class clsLawSocietyFormEntryLabel
    Inherits clsLawSocietyFormEntry

    Public Property LabelHeightFactor As Integer
    Public Property LabelOrientation As String
    Public Property LabelBold As Boolean

    'CONTROLS
    Public Property Label As Label

End Class

''' <summary>
''' A date value.
''' </summary>
Public Class clsLawSocietyFormEntryDate
    Inherits clsLawSocietyFormEntry

    'CONTROLS
    Public Property Label As Label
    Public Property DateBox As datebox

End Class

''' <summary>
''' A group of check boxes (ChkBoxGroupId); each box is one item.
''' </summary>
Public Class clsLawSocietyFormEntryCheckBox
    Inherits clsLawSocietyFormEntry

    Public Property GroupId As Long
    Public Property Items As New List(Of clsLawSocietyFormEntryCheckBoxItem)

End Class

''' <summary>
''' One check box of a group. When ticked and FormRequired, a button opens
''' frmLawSocietyFormCheckBoxForm to enter FormValue, which replaces FormToken.
''' </summary>
Public Class clsLawSocietyFormEntryCheckBoxItem

    Public Property ID As Long
    Public Property Description As String
    Public Property Token As String
    Public Property Checked As Boolean
    Public Property CheckBoxHeightFactor As Long
    Public Property FormRequired As Boolean
    Public Property FormTitle As String
    Public Property FormDescription As String
    Public Property FormToken As String
    Public Property FormValue As String

    'CONTROLS
    Public Property CheckBox As CheckBox
    Public Property ButtonShowForm As Button

End Class
