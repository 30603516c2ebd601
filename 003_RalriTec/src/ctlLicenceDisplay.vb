''' <summary>
''' Shows the details of a licence, read only.
''' </summary>
Public Class ctlLicenceDisplay

    Private pobjLicence As clsLicence

    Public Property objLicence() As clsLicence
        Get
            Return pobjLicence
        End Get
        Set(ByVal value As clsLicence)
            ' Setting the property redraws the boxes at once, and setting Nothing clears them.
            pobjLicence = value
            ShowLicence()
        End Set
    End Property

    Private Sub ShowLicence()
        If pobjLicence Is Nothing Then
            ' Only TextBoxes placed directly on this control are cleared; the loop does not look
            ' inside containers.
            For Each objControl As Control In Me.Controls
                If TypeOf objControl Is TextBox Then objControl.Text = ""
            Next
            Exit Sub
        End If

        With pobjLicence
            txtLicenceID.Text = .lID
            txtRegistrationID.Text = .lRegistrationID
            txtDescription.Text = .sDescription
            ' A year of 1000 or below, such as that of an unset Date (1 January 0001), counts as
            ' no date.
            txtIssue.Text = IIf(Year(.dIssue) > 1000, Format(.dIssue, "d"), "")
            ' A missing expiry date reads "never" rather than staying empty as a missing issue
            ' date does.
            txtExpiry.Text = IIf(Year(.dExpiry) > 1000, Format(.dExpiry, "d"), "never")
            txtMaxUsers.Text = .lMaxUsers
            txtBrowsers.Text = .lBrowsers
            txtModules.Text = .sModules
            txtStatus.Text = StatusText(.Status)
        End With
    End Sub

    ''' <summary>
    ''' Maps the licence status to the word shown; enumLICENCSTATUS_DUEFORRENEWAL is used exactly as
    ''' the enum spells it.
    ''' </summary>
    Private Shared Function StatusText(ByVal iStatus As clsLicence.enumLICENCESTATUS) As String
        Select Case iStatus
            Case clsLicence.enumLICENCESTATUS.enumLICENCESTATUS_NORMAL
                Return "Valid"
            Case clsLicence.enumLICENCESTATUS.enumLICENCSTATUS_DUEFORRENEWAL
                Return "Due for renewal"
            Case clsLicence.enumLICENCESTATUS.enumLICENCESTATUS_EXPIRED
                Return "Expired"
            Case clsLicence.enumLICENCESTATUS.enumLICENCESTATUS_INVALID
                Return "Invalid"
            ' Any status not listed shows "Unknown" rather than an empty box.
            Case Else
                Return "Unknown"
        End Select
    End Function

End Class
