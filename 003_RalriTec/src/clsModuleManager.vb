''' <summary>
''' Keeps the optional modules the licence switches on. A licence lists its modules in sModules
''' by number, each written between underscores the way the main menu marks the items of a
''' module ("_1_" Proforma, "_3_" the recurring items); an empty list enables none.
''' </summary>
Public Class clsModuleManager

#Region "Public Enumerations"
    Public Enum enumMODULE
        enumMODULE_PROFORMA = 1
        enumMODULE_OURREF = 2
        enumMODULE_RECURRING = 3
    End Enum
#End Region

#Region "Variables"
    Private colEnabledModules As New List(Of enumMODULE)
#End Region

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Replaces the enabled modules with those named in sModules. Returns True when at least one
    ''' module is enabled.
    ''' </summary>
    Public Function SetEnabledModules(ByVal sModules As String) As Boolean

        colEnabledModules.Clear()
        If sModules Is Nothing Then Return False

        For Each iModule As enumMODULE In [Enum].GetValues(GetType(enumMODULE))
            If sModules.Contains("_" & CInt(iModule) & "_") Then
                colEnabledModules.Add(iModule)
            End If
        Next

        Return colEnabledModules.Count > 0

    End Function

    Public Function IsModuleEnabled(ByVal iModule As enumMODULE) As Boolean
        Return colEnabledModules.Contains(iModule)
    End Function

End Class
