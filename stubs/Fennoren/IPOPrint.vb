' Stand-in for the back-office's print format interface (the back-office's own libraries can't be
' had): what the back-office sets on a purchase-order print format before it calls CreatePrint.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property IsPending() As Boolean
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property ImagePath() As String
    End Interface

End Namespace
