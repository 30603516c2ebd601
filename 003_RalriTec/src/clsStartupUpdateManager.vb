''' <summary>
''' Finds and applies the start-up updates waiting for this machine. PrinoLin applies those of
''' operation mode "Main" and RalriTec those of mode "App"; RalriTec hands over to PrinoLin when
''' "Main" updates are waiting. Shared by RalriTec.exe and PrinoLin.exe.
''' </summary>
Public Class clsStartupUpdateManager

#Region "Variables"

    ''' <summary>
    ''' Set by applyUpdates when an update it ran asks for the program to be restarted.
    ''' </summary>
    Public bRestartRequired As Boolean

    Private sHostName As String

#End Region

    Public Sub New()
        sHostName = Environment.MachineName
    End Sub

    ''' <summary>
    ''' "FULL" for an installation that runs without a master folder, "CLIENT" for one that is kept
    ''' up to date from a master folder.
    ''' </summary>
    Public ReadOnly Property sDeploymentType() As String
        Get
            If gobjConfigSettings.bFullInstall Then Return "FULL"
            Return "CLIENT"
        End Get
    End Property

    ''' <summary>
    ''' The updates of this operation mode not yet installed on this machine.
    ''' </summary>
    Public Function LoadUpdates(ByVal sOperationMode As String) As clsStartUpUpdateList
        Dim objList As New clsStartUpUpdateList
        DataAccess.dbStartUpUpdateLoad(GetFileVersionInfo(), sDeploymentType, sOperationMode, sHostName, objList)
        Return objList
    End Function

    ''' <summary>
    ''' True when updates for PrinoLin (operation mode "Main") wait for this machine.
    ''' </summary>
    Public ReadOnly Property isStartupUpdatesRequired() As Boolean
        Get
            Return LoadUpdates("Main").allStartUpUpdates.Count > 0
        End Get
    End Property

    ''' <summary>
    ''' Runs each waiting update of the operation mode and records those applied, or found already
    ''' installed by their install checks, against this machine.
    ''' </summary>
    Public Sub applyUpdates(ByVal sOperationMode As String)
        bRestartRequired = False

        Dim objList As clsStartUpUpdateList = LoadUpdates(sOperationMode)
        If objList.allStartUpUpdates.Count = 0 Then Return

        For Each objUpdate As clsStartUpUpdate In objList.allStartUpUpdates
            If objUpdate.IsInstalled Then
                objUpdate.bApplied = True
            Else
                objUpdate.bApplied = objUpdate.Apply()
                If objUpdate.bApplied AndAlso objUpdate.bRestartRequired Then bRestartRequired = True
            End If
        Next

        DataAccess.dbStartUpUpdateInstalledAdd(sHostName, objList)
    End Sub

End Class
