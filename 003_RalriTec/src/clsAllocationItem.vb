''' <summary>
''' Holds one row of an allocation grid: an ID, a name, a type, and debit and credit totals,
''' allocated amounts and amounts still to allocate, all in public fields. The read-only properties
''' expose these values for display. lID and sName pass their fields through unchanged. Each amount
''' property formats its field with the "C2" currency format and gives an empty string when the
''' value is zero. For example, a pfCrAllocated of 0 shows blank, while 250.5 shows as 250.50 with
''' the current culture's currency symbol.
''' </summary>
Public Class clsAllocationItem

    Public plID As Long
    Public psName As String
    Public psType As String
    Public pfDrTotal As Double
    Public pfDrAllocated As Double
    Public pfDrAmountToAlloc As Double
    Public pfCrTotal As Double
    Public pfCrAllocated As Double
    Public pfCrAmountToAlloc As Double

    ReadOnly Property lID() As Long
        Get
            Return plID
        End Get
    End Property

    ReadOnly Property sName() As String
        Get
            Return psName
        End Get
    End Property

    ReadOnly Property sDrTotal() As String
        Get
            Return IIf(pfDrTotal <> 0, Format(pfDrTotal, "C2"), "")
        End Get
    End Property

    ReadOnly Property sDrAllocated() As String
        Get
            Return IIf(pfDrAllocated <> 0, Format(pfDrAllocated, "C2"), "")
        End Get
    End Property

    ReadOnly Property sDrAmountToAlloc() As String
        Get
            Return IIf(pfDrAmountToAlloc <> 0, Format(pfDrAmountToAlloc, "C2"), "")
        End Get
    End Property

    ReadOnly Property sCrTotal() As String
        Get
            Return IIf(pfCrTotal <> 0, Format(pfCrTotal, "C2"), "")
        End Get
    End Property

    ReadOnly Property sCrAllocated() As String
        Get
            Return IIf(pfCrAllocated <> 0, Format(pfCrAllocated, "C2"), "")
        End Get
    End Property

    ReadOnly Property sCrAmountToAlloc() As String
        Get
            Return IIf(pfCrAmountToAlloc <> 0, Format(pfCrAmountToAlloc, "C2"), "")
        End Get
    End Property

End Class
