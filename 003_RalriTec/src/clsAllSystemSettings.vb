''' <summary>
''' Loads every system setting into a list at construction. The default indexer finds a setting by a
''' linear scan for a matching key and returns Nothing when none matches. Save hands the whole
''' object back to the data layer.
''' </summary>
Public Class clsAllSystemSettings

    Public colSystemSettings As List(Of clsSystemSetting)

    Sub New()
        colSystemSettings = dbGetAllSystemSettings()
    End Sub

    Default Public ReadOnly Property Item(sSearchKey As String) As clsSystemSetting
        Get
            For Each theSetting In colSystemSettings
                If theSetting.sKey = sSearchKey Then
                    Return theSetting
                End If
            Next
            Return Nothing
        End Get
    End Property

    Function Save() As Boolean
        Return dbSaveAllSystemSettings(Me)

    End Function

End Class
