Imports System.Data.Common
Imports System.IO

Namespace Global.Fennoren.Web.Util4POPrint

    ''' <summary>
    ''' Reads a purchase order's header and lines for its print, on the keys in the parameter table:
    ''' PODate, PONumber, SCode, Status (pending) and POSeries.
    ''' </summary>
    Public Class POPrintHelper

        Private Const OrderKeys As String = " WHERE store_code = @SCode AND po_date = CAST(@PODate AS date) AND po_series = @POSeries" &
            " AND po_number = @PONumber AND is_pending = @Status"

        Public Shared Function GetPOCopyHeader4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal printFormat As String) As String
            Return GetRows(con, paramTable, "Header",
                "SELECT supplier_code AS ""SupplierCode"", total_qty AS ""TotalQty"", sub_total AS ""SubTotal""," &
                " total_vat AS ""TotalVat"", total_amount AS ""TotalAmount"", validity AS ""TransactionValidity""" &
                " FROM po_headers" & OrderKeys)
        End Function

        Public Shared Function GetPOCopyDetail4Print(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal printFormat As String) As String
            Return GetRows(con, paramTable, "Detail",
                "SELECT line_number AS ""SNo"", product_name AS ""ProductName"", ean_code AS ""EANCode"", hsn_code AS ""HSNCode""," &
                " size AS ""Size"", color AS ""Color"", quantity AS ""StockOrdered"", purchase_price AS ""PurchasePrice""," &
                " base_value AS ""BaseValue"", purchase_tax_code AS ""PurchaseTaxCode"", tax_description AS ""TaxDescription""," &
                " vat AS ""Vat"", net_amount AS ""NetAmount""" &
                " FROM po_lines" & OrderKeys & " ORDER BY line_number")
        End Function

        ' The rows as DataSet XML with its schema, so that numbers keep their types; "No Record
        ' Found" where no row matches.
        Private Shared Function GetRows(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal tableName As String, ByVal sql As String) As String
            Dim table As New DataTable(tableName)
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                For Each key As String In paramTable.Keys
                    Dim param = cmd.CreateParameter()
                    param.ParameterName = key
                    param.Value = paramTable(key)
                    cmd.Parameters.Add(param)
                Next
                Using reader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            If table.Rows.Count = 0 Then Return "No Record Found"
            Dim data As New DataSet()
            data.Tables.Add(table)
            Using writer As New StringWriter()
                data.WriteXml(writer, XmlWriteMode.WriteSchema)
                Return writer.ToString()
            End Using
        End Function

    End Class

End Namespace
