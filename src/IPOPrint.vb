Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A purchase order print that the shop application loads: it sets the order's keys, then calls
    ''' CreatePrint for the filled report.
    ''' </summary>
    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath As String
        Property Mode As String
        Property StoreCode As Integer
        Property TerminalNumber As Integer
        Property TransactionDate As Date
        Property TransactionNumber As Integer
        Property TransactionSeries As String
        Property Type As String
        Property IsPending As Boolean
        Property ImagePath As String
    End Interface

End Namespace
