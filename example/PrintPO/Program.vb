Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces

' Does the shop application's part, and no more: sets the order's keys on the plug-in, calls
' CreatePrint and writes the returned report as text to the output path.
' Arguments: store code, date (yyyy-MM-dd), series, number, [pending flag], output path.
Module Program

    Function Main(ByVal args As String()) As Integer
        Dim print As IPOPrint = New Weltetra()
        print.StoreCode = CInt(args(0))
        print.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        print.IsPending = args.Length > 5 AndAlso CBool(args(4))
        print.FilePath = args(args.Length - 1)
        Try
            CType(print.CreatePrint(), XtraReport).ExportToText(print.FilePath)
        Catch ex As ApplicationException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        Return 0
    End Function

End Module
