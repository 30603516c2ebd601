' Three enumerations give fixed integer codes for form modes, supplier types and transaction
' types, so values can be stored and compared as plain numbers.
Namespace Enums

    Public Enum enumFORMMODE

        ''' <summary>
        ''' Numbering starts at 1 in each enumeration, so a variable left at its default of 0
        ''' matches no named member.
        ''' </summary>
        enumFORMMODE_ADD = 1
        enumFORMMODE_EDIT = 2
        enumFORMMODE_VIEW = 3

    End Enum

    Public Enum enumSUPPLIERTYPE

        enumSUPPLIERTYPE_CREDITOR = 1
        enumSUPPLIERTYPE_NONCREDITOR = 2

    End Enum

    Public Enum enumTRANSTYPEID

        enumTRANSTYPEID_DISBURSEMENT = 1
        enumTRANSTYPEID_LINKEDDISBURSEMENT = 2
        enumTRANSTYPEID_DIRECTBILLING = 3
        enumTRANSTYPEID_CASHRECEIVED = 4
        enumTRANSTYPEID_TRANSFERBANKBANK = 5
        enumTRANSTYPEID_TRANSFERMATTERMATTER = 6
        enumTRANSTYPEID_TRANSFEROFFICECLIENT = 7
        enumTRANSTYPEID_TRANSFERCURRENTDEPOSIT = 8
        enumTRANSTYPEID_CLIENTTRANSACTION = 9
        enumTRANSTYPEID_JOURNALTRANSACTION = 10
        enumTRANSTYPEID_PURCHASEINVOICE = 11
        enumTRANSTYPEID_PURCHASEPAYMENT = 12
        enumTRANSTYPEID_CHEQUEPAYMENT = 13
        enumTRANSTYPEID_CASHRECEIPT = 14

    End Enum

End Namespace
