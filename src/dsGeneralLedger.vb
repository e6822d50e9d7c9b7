Partial Class dsGeneralLedger
    Partial Class queryGeneralLedgerDataTable

    End Class

End Class
