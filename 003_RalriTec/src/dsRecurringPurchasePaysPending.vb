Partial Class dsRecurringPurchasePaysPending
    Partial Class RECURRINGPURCHASESDUEDataTable

    End Class

End Class
