' Defines numeric transaction type identifiers, numbered from 1 in declaration order.
Namespace Enums

  ''' <summary>
  ''' Enumerates all the transaction type ids.
  ''' </summary>
  Public Enum enumTRANSTYPEID

    ''' <summary>
    ''' Only this member has an explicit value; each later one is the previous value plus one, so
    ''' enumTRANSTYPEID_CASHRECEIPT is 14.
    ''' </summary>
    enumTRANSTYPEID_DISBURSEMENT = 1
    enumTRANSTYPEID_LINKEDDISBURSEMENT
    enumTRANSTYPEID_DIRECTBILLING
    enumTRANSTYPEID_CASHRECEIVED
    enumTRANSTYPEID_TRANSFERBANKBANK
    enumTRANSTYPEID_TRANSFERMATTERMATTER
    enumTRANSTYPEID_TRANSFEROFFICECLIENT
    enumTRANSTYPEID_TRANSFERCURRENTDEPOSIT
    enumTRANSTYPEID_CLIENTTRANSACTION
    enumTRANSTYPEID_JOURNALTRANSACTION
    enumTRANSTYPEID_PURCHASEINVOICE
    enumTRANSTYPEID_PURCHASEPAYMENT
    enumTRANSTYPEID_CHEQUEPAYMENT
    ''' <summary>
    ''' Adding members after this one keeps every existing value unchanged.
    ''' </summary>
    enumTRANSTYPEID_CASHRECEIPT

  End Enum

End Namespace
