' Holds a timesheet entry, made of a header (date, reference, staff, poster and a control total of
' time units) and a list of clsTimeItem lines, and saves it through dbTimesheetAdd. Before saving,
' Save flattens the item list into eight parallel strings, one per item field. Each string holds
' the items' values in list order, joined by semicolons, so position n in every string belongs to
' the same item. The split strings are rebuilt on every Save, so changes made to colTimeItems
' before the call are included.
Imports System.Data.SqlClient

Public Class clsTimeEntry
    Public dTrans As Date
    Public sRef As String
    Public sStaff As String
    Public sPostedby As String
    Public fControlTimeUnits As Double
    Public colTimeItems As New List(Of clsTimeItem)
    Public sClientSplit As String
    Public sMatterSplit As String
    Public sWorkTypeSplit As String
    Public sRateCodeSplit As String
    Public sRateAmountSplit As String
    Public sTimeUnitssplit As String
    Public sValueSplit As String
    Public sDetailSplit As String

    ''' <summary>
    ''' Returns whatever dbTimesheetAdd returns; no return type is declared, so the result is an
    ''' Object. CompileSplitFields runs first so the split fields are current when the entry is
    ''' handed over.
    ''' </summary>
    Public Function Save()
        CompileSplitFields()
        Return dbTimesheetAdd(Me)
    End Function

    ''' <summary>
    ''' Clears all eight split strings, then appends each item's value after a separator. The
    ''' separator is empty for the first item and ';' after that, so there is no leading or trailing
    ''' separator. Example: items with clients A and B give sClientSplit 'A;B'. With no items, every
    ''' split string stays empty. Always returns True.
    ''' </summary>
    Private Function CompileSplitFields() As Boolean
        sClientSplit = ""
        sMatterSplit = ""
        sWorkTypeSplit = ""
        sRateCodeSplit = ""
        sRateAmountSplit = ""
        sTimeUnitssplit = ""
        sValueSplit = ""
        sDetailSplit = ""
        Dim sSep As String = ""
        For Each ti As clsTimeItem In colTimeItems
            sClientSplit += sSep & ti.sClient
            sMatterSplit += sSep & ti.sMatter
            sWorkTypeSplit += sSep & ti.sWorkType
            sRateCodeSplit += sSep & ti.sRateCode
            sRateAmountSplit += sSep & ti.fRateAmount
            sTimeUnitssplit += sSep & ti.fTimeUnits
            sValueSplit += sSep & ti.fValue
            sDetailSplit += sSep & ti.sDetail
            sSep = ";"
        Next
        Return True
    End Function

End Class

''' <summary>
''' One line of a timesheet entry; each property only stores and returns its backing field, with no
''' checks. sName is the one field not copied into the parent's split strings.
''' </summary>
Public Class clsTimeItem
    Private psClient As String
    Private psMatter As String
    Private psName As String
    Private psWorkType As String
    Private psRateCode As String
    Private pfRateAmount As Double
    Private pfTimeUnits As Double
    Private pfValue As Double
    Private psDetail As String

    Public Property sClient As String
        Get
            Return psClient
        End Get
        Set(ByVal value As String)
            psClient = value
        End Set
    End Property

    Public Property sMatter As String
        Get
            Return psMatter
        End Get
        Set(ByVal value As String)
            psMatter = value
        End Set
    End Property

    Public Property sName As String
        Get
            Return psName
        End Get
        Set(ByVal value As String)
            psName = value
        End Set
    End Property

    Public Property sWorkType As String
        Get
            Return psWorkType
        End Get
        Set(ByVal value As String)
            psWorkType = value
        End Set
    End Property

    Public Property sRateCode As String
        Get
            Return psRateCode
        End Get
        Set(ByVal value As String)
            psRateCode = value
        End Set
    End Property

    Public Property fRateAmount As Double
        Get
            Return pfRateAmount
        End Get
        Set(ByVal value As Double)
            pfRateAmount = value
        End Set
    End Property

    Public Property fTimeUnits As Double
        Get
            Return pfTimeUnits
        End Get
        Set(ByVal value As Double)
            pfTimeUnits = value
        End Set
    End Property

    Public Property fValue As Double
        Get
            Return pfValue
        End Get
        Set(ByVal value As Double)
            pfValue = value
        End Set
    End Property

    Public Property sDetail As String
        Get
            Return psDetail
        End Get
        Set(ByVal value As String)
            psDetail = value
        End Set
    End Property

End Class
