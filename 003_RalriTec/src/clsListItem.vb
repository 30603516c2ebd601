''' <summary>
''' A table-name, code and description triple that adds, edits, deletes and loads itself through
''' DataAccess, each returning that routine's Boolean.
''' </summary>
Public Class clsListItem

    Public Tablename As String
    Public Code As String
    Public Description As String

    Public Sub New()

    End Sub

    Public Sub New(ByVal sTablename As String, ByVal sCode As String, ByVal sDescription As String)
        Tablename = sTablename
        Code = sCode
        Description = sDescription
    End Sub

    ''' <summary>
    ''' Looks up the rest of the item by Tablename and Code; Load's result is not kept, so success
    ''' is not visible here.
    ''' </summary>
    Public Sub New(ByVal sTablename As String, ByVal sCode As String)
        Tablename = sTablename
        Code = sCode
        Me.Load()
    End Sub

    ''' <summary>
    ''' Overridable so subclasses can change persistence.
    ''' </summary>
    Public Overridable Function Save() As Boolean

        Return DataAccess.dbListItemAdd(Me)

    End Function

    Public Overridable Function SaveEdit() As Boolean

        Return DataAccess.dbListItemEdit(Me)
    End Function

    Public Overridable Function Delete() As Boolean

        Return DataAccess.dbListItemDelete(Me)
    End Function

    Public Overridable Function Load() As Boolean

        Return DataAccess.dbListItemLoad(Me)

    End Function

End Class
