''' <summary>
''' Wraps a DataGridViewColumn so that its header text, visibility and width read and write the live
''' column directly.
''' </summary>
Public Class clsGridField

#Region "Variables/Properties"
    Private dcRef As DataGridViewColumn
    Public ReadOnly Property dc() As DataGridViewColumn
        Get
            Return dcRef
        End Get
    End Property
    Public ReadOnly Property sFieldName() As String
        Get
            Return dcRef.HeaderText
        End Get
    End Property
    Public Property bVisible() As Boolean
        Get
            Return dcRef.Visible
        End Get
        Set(ByVal value As Boolean)
            dcRef.Visible = value
        End Set
    End Property
    Public Property iWidth() As Integer
        Get
            Return dcRef.Width
        End Get
        Set(ByVal value As Integer)
            ' Widths of zero or less are ignored, so the constructor's iWidth = 0 keeps the
            ' column's current width while bVisible = True shows it.
            If value > 0 Then
                dcRef.Width = value
            End If
        End Set
    End Property

#End Region

#Region "New Instance"


    Public Sub New(ByRef dc As DataGridViewColumn)
        Me.dcRef = dc
        bVisible = True
        iWidth = 0

    End Sub
#End Region
End Class
