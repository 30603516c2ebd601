Imports System.IO

''' <summary>
''' Splits a file into numbered fragments of ChunkSize bytes, written to OutputPath as
''' "name.001", "name.002"..., and, with bSendToServer, hands each fragment to the SendToServer
''' handler as it goes.
''' </summary>
Public Class clsSplitMerge

#Region "Events"
    ''' <summary>
    ''' Raised once per fragment; the handler sets bSendSuccess when the fragment was accepted.
    ''' </summary>
    Public Event SendToServer(ByVal aFile() As Byte, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, ByRef bSendSuccess As Boolean)
    Public Event UpdateProgress(ByVal fProgress As Double)
#End Region

#Region "Variables"
    Public bSendToServer As Boolean
    Public ChunkSize As Long = 104858
    Public FileName As String
    Public OutputPath As String
    Public DeleteFileAfterSplit As Boolean
    Private bCancel As Boolean
#End Region

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Stops SplitFile before its next fragment.
    ''' </summary>
    Public Sub DoCancel()
        bCancel = True
    End Sub

    ''' <summary>
    ''' True when every fragment was written (and, with bSendToServer, accepted). Stops at the first
    ''' fragment not accepted, or when cancelled.
    ''' </summary>
    Public Function SplitFile() As Boolean
        bCancel = False

        Dim sFragmentBase As String = OutputPath & Path.GetFileName(FileName)
        Dim lFragmentsTotal As Long
        Dim lFragmentNo As Long = 0

        Using objInput As New FileStream(FileName, FileMode.Open, FileAccess.Read)
            lFragmentsTotal = Math.Max(1, CLng(Math.Ceiling(objInput.Length / ChunkSize)))

            Do While lFragmentNo < lFragmentsTotal
                If bCancel Then Return False

                Dim aBuffer(CInt(Math.Min(ChunkSize, objInput.Length - objInput.Position)) - 1) As Byte
                Dim iRead As Integer = 0
                Do While iRead < aBuffer.Length
                    iRead += objInput.Read(aBuffer, iRead, aBuffer.Length - iRead)
                Loop
                lFragmentNo += 1

                File.WriteAllBytes(sFragmentBase & "." & lFragmentNo.ToString.PadLeft(3, "0"c), aBuffer)

                If bSendToServer Then
                    Dim bSendSuccess As Boolean = False
                    RaiseEvent SendToServer(aBuffer, lFragmentsTotal, lFragmentNo, bSendSuccess)
                    If Not bSendSuccess Then Return False
                End If

                RaiseEvent UpdateProgress(lFragmentNo * 100.0 / lFragmentsTotal)
                Application.DoEvents()
            Loop
        End Using

        If DeleteFileAfterSplit Then File.Delete(FileName)

        Return True
    End Function

End Class
