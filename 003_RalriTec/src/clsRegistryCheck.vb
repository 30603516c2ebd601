Imports Microsoft.Win32

Public Class clsRegistryCheck

#Region "Variables"
    ''' <summary>
    ''' Expected value that the registry data is compared against.
    ''' </summary>
    Public sProperty As String
    ''' <summary>
    ''' Hive name; it must equal one of the five names tested in KeyExists exactly, including case,
    ''' or the result is False.
    ''' </summary>
    Public sRegistryKey As String
    ''' <summary>
    ''' Subkey path opened under that hive.
    ''' </summary>
    Public sKey As String
    ''' <summary>
    ''' Name of the value read from that subkey.
    ''' </summary>
    Public sValue As String
    ''' <summary>
    ''' Comparison name taken from the constants below; an empty value means
    ''' VersionGreaterThanOrEqualTo.
    ''' </summary>
    Public sOperator As String
#End Region 'Variables

#Region "Constants"
    ''' <summary>
    ''' The prefix Value, Number or Version picks the comparison family, and the rest of the name
    ''' picks the operator.
    ''' </summary>
    Const sValueEqualTo As String = "ValueEqualTo"
    Const sValueNotEqualTo As String = "ValueNotEqualTo"
    Const sValueLessThan As String = "ValueLessThan"
    Const sValueGreaterThan As String = "ValueGreaterThan"
    Const sValueGreaterThanOrEqualTo As String = "ValueGreaterThanOrEqualTo"
    Const sValueLessThanOrEqualTo As String = "ValueLessThanOrEqualTo"
    Const sNumberEqualTo As String = "NumberEqualTo"
    Const sNumberNotEqualTo As String = "NumberNotEqualTo"
    Const sNumberLessThan As String = "NumberLessThan"
    Const sNumberGreaterThan As String = "NumberGreaterThan"
    Const sNumberGreaterThanOrEqualTo As String = "NumberGreaterThanOrEqualTo"
    Const sNumberLessThanOrEqualTo As String = "NumberLessThanOrEqualTo"
    Const sVersionEqualTo As String = "VersionEqualTo"
    Const sVersionNotEqualTo As String = "VersionNotEqualTo"
    Const sVersionLessThan As String = "VersionLessThan"
    Const sVersionGreaterThan As String = "VersionGreaterThan"
    Const sVersionGreaterThanOrEqualTo As String = "VersionGreaterThanOrEqualTo"
    Const sVersionLessThanOrEqualTo As String = "VersionLessThanOrEqualTo"
#End Region 'Constants

#Region "Functions"
    ''' <summary>
    ''' Returns True only when the hive is known, the subkey opens read-only, the named value exists
    ''' and the chosen comparison holds; each failure along the way, including a thrown exception,
    ''' yields False.
    ''' </summary>
    Public Function KeyExists() As Boolean
        Dim blnReturn As Boolean = False
        Dim rkReg As RegistryKey

        If sRegistryKey.Equals("HKEY_CLASSES_ROOT") Then
            rkReg = Registry.ClassesRoot.OpenSubKey(sKey, False)
        ElseIf sRegistryKey.Equals("HKEY_CURRENT_USER") Then
            rkReg = Registry.CurrentUser.OpenSubKey(sKey, False)
        ElseIf sRegistryKey.Equals("HKEY_LOCAL_MACHINE") Then
            rkReg = Registry.LocalMachine.OpenSubKey(sKey, False)
        ElseIf sRegistryKey.Equals("HKEY_USERS") Then
            rkReg = Registry.Users.OpenSubKey(sKey, False)
        ElseIf sRegistryKey.Equals("HKEY_CURRENT_CONFIG") Then
            rkReg = Registry.CurrentConfig.OpenSubKey(sKey, False)
        Else
            Return False
        End If

        ' OpenSubKey returns Nothing for a missing subkey, which is reported as False before any
        ' value is read.
        If IsNothing(rkReg) Then Return False

        ' GetValue gives Nothing for a missing value, and that also ends in False.
        Dim objActualObject As Object = rkReg.GetValue(sValue, Nothing, RegistryValueOptions.None)

        Try
            If Not objActualObject Is Nothing Then

                ' The default is written back into the field, so sOperator stays set after the
                ' first call.
                If String.IsNullOrEmpty(sOperator) Then sOperator = sVersionGreaterThanOrEqualTo
                If sOperator.StartsWith("Version") Then
                    ' Version needs two to four numeric parts, so "5" or "abc" throws, the Catch
                    ' swallows it and the result is False; a multi-string value fails the same way
                    ' because CStr cannot convert an array.
                    Dim verActualValue As New Version(CStr(objActualObject))
                    Dim verDesiredValue As New Version(sProperty)
                    With Me
                        ' Parts compare numerically, so 10.0.2 counts as greater than 9.5, unlike
                        ' in the Value family.
                        Select Case sOperator
                            Case sVersionEqualTo
                                If verActualValue = verDesiredValue Then blnReturn = True
                            Case sVersionNotEqualTo
                                If verActualValue <> verDesiredValue Then blnReturn = True
                            Case sVersionLessThan
                                If verActualValue < verDesiredValue Then blnReturn = True
                            Case sVersionGreaterThan
                                If verActualValue > verDesiredValue Then blnReturn = True
                            Case sVersionGreaterThanOrEqualTo
                                If verActualValue >= verDesiredValue Then blnReturn = True
                            Case sVersionLessThanOrEqualTo
                                If verActualValue <= verDesiredValue Then blnReturn = True
                            ' An unrecognised name within this family falls back to
                            ' greater-or-equal.
                            Case Else
                                If verActualValue >= verDesiredValue Then blnReturn = True
                        End Select
                    End With
                ElseIf sOperator.StartsWith("Number") Then

                    Dim dblActualNumber As Double
                    Dim dblDesiredNumber As Double

                    ' Both strings must parse as numbers in the current culture; a failed parse
                    ' leaves the result False.
                    If Double.TryParse(CStr(objActualObject), dblActualNumber) And _
                       Double.TryParse(sProperty, dblDesiredNumber) Then

                        With Me
                            Select Case sOperator
                                Case sNumberEqualTo
                                    If dblActualNumber = dblDesiredNumber Then blnReturn = True
                                Case sNumberNotEqualTo
                                    If dblActualNumber <> dblDesiredNumber Then blnReturn = True
                                Case sNumberLessThan
                                    If dblActualNumber < dblDesiredNumber Then blnReturn = True
                                Case sNumberGreaterThan
                                    If dblActualNumber > dblDesiredNumber Then blnReturn = True
                                Case sNumberGreaterThanOrEqualTo
                                    If dblActualNumber >= dblDesiredNumber Then blnReturn = True
                                Case sNumberLessThanOrEqualTo
                                    If dblActualNumber <= dblDesiredNumber Then blnReturn = True
                                Case Else
                                    If dblActualNumber >= dblDesiredNumber Then blnReturn = True
                            End Select
                        End With

                    End If

                ElseIf sOperator.StartsWith("Value") Then

                    ' A DWORD value arrives as an integer and becomes its digit text here.
                    Dim strActualValue As String = CStr(objActualObject)
                    Dim strDesiredValue As String = sProperty

                    ' Both sides must be non-empty, so an empty registry string never matches,
                    ' even for NotEqualTo.
                    If Not String.IsNullOrEmpty(strActualValue) And _
                       Not String.IsNullOrEmpty(strDesiredValue) Then

                        With Me
                            Select Case sOperator
                                Case sValueEqualTo
                                    If strActualValue = strDesiredValue Then blnReturn = True
                                Case sValueNotEqualTo
                                    If strActualValue <> strDesiredValue Then blnReturn = True
                                Case sValueLessThan
                                    ' The comparison is on text, so "10" is less than "9" because
                                    ' '1' sorts before '9'.
                                    If strActualValue < strDesiredValue Then blnReturn = True
                                Case sValueGreaterThan
                                    If strActualValue > strDesiredValue Then blnReturn = True
                                Case sValueGreaterThanOrEqualTo
                                    If strActualValue >= strDesiredValue Then blnReturn = True
                                Case sValueLessThanOrEqualTo
                                    If strActualValue <= strDesiredValue Then blnReturn = True
                                Case Else
                                    If strActualValue >= strDesiredValue Then blnReturn = True
                            End Select
                        End With

                    End If

                Else 'Backward compatibility [<= IRESys V1.0.2]
                    ' Operator names without a known prefix use this fixed greater-or-equal
                    ' version test.
                    Dim verActualValue As New Version(CStr(objActualObject))
                    Dim verDesiredValue As New Version(sProperty)
                    If verActualValue >= verDesiredValue Then blnReturn = True
                End If

            End If
        Catch ex As Exception
        Finally
            ' Runs on every path once the key has opened, including after a swallowed exception.
            rkReg.Close()
        End Try

        Return blnReturn

    End Function
#End Region 'Functions

End Class
