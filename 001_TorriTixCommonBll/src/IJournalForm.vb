''' <summary>
''' Has a single member, AddPriceJournal, which accepts one DataRow.
''' </summary>
Public Interface IJournalForm
    
    Sub AddPriceJournal(pAutomaticDebitationPriceJournalDummyRow As DataRow)

End Interface
