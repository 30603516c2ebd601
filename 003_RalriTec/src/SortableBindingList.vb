Imports System.ComponentModel

''' <summary>
''' A BindingList that a DataGridView can sort by clicking a column header: the list is sorted
''' on the public property bound to that column.
''' </summary>
Public Class SortableBindingList(Of T)
    Inherits BindingList(Of T)

    ''' <summary>
    ''' Sorting works in place: ApplySortCore reorders the list's own items by one property through
    ''' CompareValues, then records that property and direction, which the IsSorted, SortDirection
    ''' and SortProperty overrides report back to the grid. RemoveSortCore only clears that record.
    ''' </summary>
    Private mbIsSorted As Boolean
    Private mSortDirection As ListSortDirection
    Private mSortProperty As PropertyDescriptor

    Protected Overrides ReadOnly Property SupportsSortingCore() As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides ReadOnly Property IsSortedCore() As Boolean
        Get
            Return mbIsSorted
        End Get
    End Property

    Protected Overrides ReadOnly Property SortDirectionCore() As ListSortDirection
        Get
            Return mSortDirection
        End Get
    End Property

    Protected Overrides ReadOnly Property SortPropertyCore() As PropertyDescriptor
        Get
            Return mSortProperty
        End Get
    End Property

    Protected Overrides Sub ApplySortCore(ByVal prop As PropertyDescriptor, ByVal direction As ListSortDirection)
        ' The cast needs the wrapped list to be a List(Of T); any other list type makes CType
        ' throw.
        Dim lstItems As List(Of T) = CType(Me.Items, List(Of T))
        ' A column bound to no property of T gives no descriptor: there is nothing to sort on.
        If prop Is Nothing Then Exit Sub
        lstItems.Sort(Function(a As T, b As T) CompareValues(prop.GetValue(a), prop.GetValue(b), direction))
        mSortProperty = prop
        mSortDirection = direction
        mbIsSorted = True
        ' Reset makes every bound control re-read the whole list rather than single rows.
        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.Reset, -1))
    End Sub

    ''' <summary>
    ''' The items keep their sorted order; the original order is not restored.
    ''' </summary>
    Protected Overrides Sub RemoveSortCore()
        mbIsSorted = False
        mSortProperty = Nothing
    End Sub

    ''' <summary>
    ''' Nothing comes first when ascending, so (Nothing, 5) gives -1. Values that are not
    ''' IComparable compare by their ToString text.
    ''' </summary>
    Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object, ByVal direction As ListSortDirection) As Integer
        Dim iResult As Integer
        If a Is Nothing AndAlso b Is Nothing Then
            iResult = 0
        ElseIf a Is Nothing Then
            iResult = -1
        ElseIf b Is Nothing Then
            iResult = 1
        ElseIf TypeOf a Is IComparable Then
            iResult = CType(a, IComparable).CompareTo(b)
        Else
            iResult = String.Compare(a.ToString, b.ToString)
        End If
        ' Descending negates the result, so 1 becomes -1 and 0 stays 0.
        If direction = ListSortDirection.Descending Then iResult = -iResult
        Return iResult
    End Function

End Class
