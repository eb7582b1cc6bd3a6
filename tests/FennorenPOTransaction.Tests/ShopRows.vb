Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help

' Puts a test's own store, supplier (code "S" & store) and orders of 2026-12-01, series PO, into
' the shop's database, and prints an order as the shop application does.
Module ShopRows

    Public Sub Execute(ByVal sql As String, ParamArray values As Object())
        Using con = Helper.GetConnection(), cmd = con.CreateCommand()
            con.Open()
            cmd.CommandText = sql
            For i = 0 To values.Length - 1
                Dim param = cmd.CreateParameter()
                param.ParameterName = "p" & i
                param.Value = If(values(i), DBNull.Value)
                cmd.Parameters.Add(param)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Clear(ByVal store As Integer)
        Execute("DELETE FROM po_headers WHERE store_code = @p0", store)
        Execute("DELETE FROM stores WHERE store_code = @p0", store)
        Execute("DELETE FROM suppliers WHERE supplier_code = @p0", "S" & store)
    End Sub

    Public Sub AddStore(ByVal store As Integer, ByVal email As String, ByVal landline As String, ByVal mobile As String, ByVal gst As String, Optional ByVal precision As Integer = 2)
        Execute("INSERT INTO stores VALUES (@p0, 'Fennoren Stores', '12 Anna Salai', 'Teynampet', 'Near Metro', 1, 'Chennai', '600018', @p1, @p2, @p3, @p4, @p5)",
                store, email, landline, mobile, gst, precision)
    End Sub

    Public Sub AddSupplier(ByVal store As Integer, ByVal cityCode As Integer, ByVal cityName As String)
        Execute("INSERT INTO suppliers VALUES (@p0, 'Weltetra Garments', '4 Mill Road', 'Peelamedu', 'Phase II', @p1, @p2, '641004', '0422-2570000', '9443012345', '33AABCW9876B1Z2')",
                "S" & store, cityCode, cityName)
    End Sub

    ' Three lines under tax codes 5, 12 and 5, or none.
    Public Sub AddOrder(ByVal store As Integer, ByVal number As Integer, ByVal pending As Boolean, ByVal withLines As Boolean, Optional ByVal totalAmount As Decimal = 4473)
        Execute("INSERT INTO po_headers VALUES (@p0, '2026-12-01', 'PO', @p1, @p2, @p3, 18, 4150, 323, @p4, 1)", store, number, pending, "S" & store, totalAmount)
        If Not withLines Then Return
        Dim line = "INSERT INTO po_lines VALUES (@p0, '2026-12-01', 'PO', @p1, @p2, "
        Execute(line & "1, 'Cotton Shirt', '8901234500011', '6205', 'M', 'Blue', 10, 250, 2500, 5, 'GST 5%', 125, 2625)", store, number, pending)
        Execute(line & "2, 'Denim Jeans', '8901234500028', '6203', '32', 'Black', 5, 250, 1250, 12, 'GST 12%', 150, 1400)", store, number, pending)
        Execute(line & "3, 'Cotton Socks', '8901234500035', '6115', 'Free', 'White', 3, 133.3333, 400, 5, 'GST 5%', 48, 448)", store, number, pending)
    End Sub

    ' The lines of the report that CreatePrint returns, as ExportToText writes them.
    Public Function Print(ByVal store As Integer, ByVal number As Integer, Optional ByVal pending As Boolean = False) As String()
        Dim po As IPOPrint = New Weltetra()
        po.StoreCode = store
        po.TransactionDate = New Date(2026, 12, 1)
        po.TransactionSeries = "PO"
        po.TransactionNumber = number
        po.IsPending = pending
        po.FilePath = Path.GetTempFileName()
        CType(po.CreatePrint(), XtraReport).ExportToText(po.FilePath)
        Return File.ReadAllLines(po.FilePath)
    End Function

End Module
