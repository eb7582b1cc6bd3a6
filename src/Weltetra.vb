' Builds a DevExpress WeltetraPo purchase-order report for a single order and returns it as an
' Object. CreatePrint opens a connection and fetches the order header and detail rows as XML
' through POPrintHelper. It loads both into DataSets, then reads store and supplier details from
' stored procedures and writes them into the report's address labels. It then sums the detail
' lines per purchase tax code into a tax summary table and binds the product columns to the detail
' rows. The key properties must be set before CreatePrint is called, and the connection is closed
' in a Finally block whether the build succeeds or fails.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports Fennoren.Web.Help
Imports System.Text
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid
Imports System.Xml
Imports System.Web.UI.WebControls
Imports System.Data.Common

''' <summary>
''' Builds the WeltetraPo purchase order report. CreatePrint reads StoreCode, TransactionDate,
''' TransactionNumber, TransactionSeries and IsPending to find the order. The other properties are
''' only stored.
''' </summary>
Public Class Weltetra
    Implements IPOPrint

    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String

    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    Private Print_IsPending As Boolean

    ''' <summary>
    ''' Con is a class-level field that each CreatePrint call reassigns, and the Finally block
    ''' closes whatever connection it holds at that point.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Private ParentFolderName As String
    ''' <summary>
    ''' CreatePrint declares a local ParamTable with the same name, so the helper calls never
    ''' receive this field.
    ''' </summary>
    Private ParamTable As Hashtable
    Dim Adp As DbDataAdapter


    ''' <summary>
    ''' Returns the filled WeltetraPo typed as Object, so callers must cast it. Throws
    ''' ApplicationException when the header or detail XML is missing or the store lookup does not
    ''' return a StoreDetails document.
    ''' </summary>
    Public Function CreatePrint() As System.Object Implements IPOPrint.CreatePrint
        Dim dsWeltetra As DataSet
        Dim ds4Detail As DataSet
        Dim DetailXML As String
        Dim HdrXML As String
        Dim XMLFileToRead As StringReader
        Dim XMLNode As XmlNode
        Dim PrintFormat As String
        Dim i As Integer

        Try

            ' Open is called only when the connection is not already open, so an open connection
            ' from Helper is reused as it is.
            Con = Helper.GetConnection
            If Not (Con.State = ConnectionState.Open) Then
                Con.Open()
            End If

            ' The date is turned into dd-MMM-yyyy text here, and later parsed back with CType and
            ' printed as dd-MMM-yy. That round trip depends on the current culture reading its own
            ' month abbreviations.
            Dim TransDate As String = Format(Print_TransactionDate, "dd-MMM-yyyy")
            Dim rpt As New WeltetraPo()
            Dim cell As XRTableCell
            Dim row As XRTableRow
            Dim TAXTABLE As DataTable
            Dim Font As Font
            Dim TaxArray As Array
            Dim row1 As DataRow
            Dim RowTotal As DataRow
            Dim c As Integer
            Dim _StorePrecision4Reports As String
            Dim SupplierResult As String
            Dim SupplierXMLDoc As XmlDocument
            Dim SupplierXMLNode As XmlNode
            Dim Contactnumber As String


            ' These five keys select the order in both helper calls. Status carries the IsPending
            ' property value.
            Dim ParamTable As Hashtable
            ParamTable = New Hashtable
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", IsPending)
            ParamTable.Add("POSeries", Print_TransactionSeries)

            HdrXML = POPrintHelper.GetPOCopyHeader4Print(Con, ParamTable, PrintFormat)
            DetailXML = POPrintHelper.GetPOCopyDetail4Print(Con, ParamTable, PrintFormat)


            ' An empty result, Nothing or the literal "No Record Found" is treated as a missing
            ' order. Because VB compares Nothing equal to "", the Nothing case never throws a
            ' NullReferenceException here. The exception message includes whatever text came back.
            If HdrXML Is Nothing Or HdrXML = "No Record Found" Or HdrXML = "" Then
                Throw New ApplicationException("Invalid Header: " & HdrXML)
            End If

            If DetailXML Is Nothing Or DetailXML = "No Record Found" Or DetailXML = "" Then
                Throw New ApplicationException("Invalid Detail: " & DetailXML)
            End If

            XMLFileToRead = New StringReader(HdrXML)
            dsWeltetra = New DataSet()
            ' ReadXml infers the schema from the XML. Every header figure is later read from
            ' Tables(0).Rows(0), so the header XML must produce at least one row.
            dsWeltetra.ReadXml(XMLFileToRead)     'Reads header dataset

            XMLFileToRead = New StringReader(DetailXML)
            ds4Detail = New DataSet()
            ds4Detail.ReadXml(XMLFileToRead)

            ' The table is renamed so that DataMember "Products" and every "Products.Column"
            ' binding path below resolve to the detail rows.
            ds4Detail.Tables(0).TableName = "Products"

            Dim sb As New System.Text.StringBuilder

            Dim _storeResult As String
            Dim _MRPPrecision As String
            Dim _storeDoc As XmlDocument

            ' The store result counts as valid only when it contains a StoreDetails element.
            ' Otherwise the returned text, with the procedure name appended, becomes the exception
            ' message.
            _storeResult = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)

            If _storeResult.Contains("<StoreDetails>") Then
                _storeDoc = New XmlDocument
                _storeDoc.LoadXml(_storeResult)
            Else
                Throw New ApplicationException(_storeResult & "-ssp_GetStoreDetails4PrintOut")
            End If

            ' Every Attributes("...").Value read below assumes the attribute exists on the Store
            ' node; a missing attribute gives a NullReferenceException.
            XMLNode = _storeDoc.SelectSingleNode("//StoreDetails/Store")
            ' One stored precision drives two formats: _MRPPrecision for Format() calls on totals,
            ' and _StorePrecision4Reports for the format strings of the per-line bindings.
            _MRPPrecision = Helper.GetPrecision4FormatFnc(CType(XMLNode.Attributes("Precision").Value, Integer))
            _StorePrecision4Reports = Helper.GetStorePrecision4Reports(CType(XMLNode.Attributes("Precision").Value, Integer))

            If XMLNode.Attributes("StoreBrandName").Value <> "" Then
                rpt.lblbname.Text = XMLNode.Attributes("StoreBrandName").Value
            End If

            ' Runs only when at least one address part is non-empty. The parts are joined with
            ' commas even when blank, so parts "A", "" and "C" give "A,,C". cellbaddress is
            ' assigned again unconditionally further down.
            If (XMLNode.Attributes("Address1").Value & XMLNode.Attributes("Address2").Value & XMLNode.Attributes("Address3").Value) <> "" Then
                rpt.cellbaddress.Text = XMLNode.Attributes("Address1").Value & "," & XMLNode.Attributes("Address2").Value & "," & XMLNode.Attributes("Address3").Value


                If XMLNode.Attributes("StoreBrandName").Value <> "" Then
                    rpt.baddress1.Text = (XMLNode.Attributes("StoreBrandName").Value) & "."
                End If

                ' Address1 and Address2 are joined with no separator on this billing line.
                rpt.baddress2.Text = XMLNode.Attributes("Address1").Value & XMLNode.Attributes("Address2").Value

                If XMLNode.Attributes("StoreBrandName").Value <> "" Then
                    rpt.daddress1.Text = (XMLNode.Attributes("StoreBrandName").Value) & "."
                End If

                rpt.daddress2.Text = XMLNode.Attributes("Address1").Value & ","

            End If

            If XMLNode.Attributes("Address1").Value <> "" Then
                sb.Append(XMLNode.Attributes("Address1").Value)     'address1

            End If

            If XMLNode.Attributes("Address2").Value <> "" Then
                sb.Append(",\r\n" & XMLNode.Attributes("Address2").Value)     'address2

            End If

            If XMLNode.Attributes("Address3").Value <> "" Then
                sb.Append(",\r\n" & XMLNode.Attributes("Address3").Value)     'address3

            End If


            ''Contact Number
            Contactnumber = ""
            ' The contact line puts a comma only between parts that are present. For example, an
            ' empty Email, LandLine "L" and Mobile "M" give "Tele:L,Ph:M", while a non-empty Email
            ' adds a leading " e-mail: " part.
            If XMLNode.Attributes("Email").Value <> "" Then
                Contactnumber = Contactnumber & " e-mail: " & XMLNode.Attributes("Email").Value

            End If

            If XMLNode.Attributes("LandLine").Value <> "" Then
                If XMLNode.Attributes("Email").Value <> "" Then
                    Contactnumber = Contactnumber & ","

                End If
                Contactnumber = Contactnumber & "Tele:" & XMLNode.Attributes("LandLine").Value
            End If

            If XMLNode.Attributes("Mobile").Value <> "" Then
                ' All three branches add the same comma, so a comma goes before "Ph:" whenever
                ' Email or LandLine is non-empty.
                If XMLNode.Attributes("Email").Value <> "" And XMLNode.Attributes("LandLine").Value <> "" Then
                    Contactnumber = Contactnumber & ","
                ElseIf XMLNode.Attributes("LandLine").Value <> "" Then
                    Contactnumber = Contactnumber & ","
                ElseIf XMLNode.Attributes("Email").Value <> "" Then
                    Contactnumber = Contactnumber & ","
                End If
                Contactnumber = Contactnumber & "Ph:" & XMLNode.Attributes("Mobile").Value

            End If


            ' GSTIN is added last, with a comma only if some contact part came before it.
            If XMLNode.Attributes("GSTNumber").Value <> "" Then
                If Contactnumber <> "" Then
                    Contactnumber = Contactnumber & ","
                End If
                Contactnumber = Contactnumber & "GSTIN:" & XMLNode.Attributes("GSTNumber").Value
            End If


            'NEW BILLING ADDRESS FOR STORE


            rpt.cellbaddress.Text = XMLNode.Attributes("Address1").Value & XMLNode.Attributes("Address2").Value & XMLNode.Attributes("Address3").Value & "," & XMLNode.Attributes("CityName").Value & "," & XMLNode.Attributes("Pincode").Value


            ' The contact line built above ends up in its own cell under the billing address.
            rpt.cellbaddress1.Text = Contactnumber

            ''NEW DELIVERY ADDRESS FOR STORE


            rpt.baddress3.Text = XMLNode.Attributes("Address3").Value & ", " & XMLNode.Attributes("CityName").Value & ", " & XMLNode.Attributes("Pincode").Value & "."

            ' These two labels are always set, so an empty Email still prints "e_mail:" and an
            ' empty LandLine prints "Tele:".
            rpt.bpin.Text = "e_mail:" & XMLNode.Attributes("Email").Value
            rpt.btele.Text = "Tele:" & XMLNode.Attributes("LandLine").Value
            If XMLNode.Attributes("GSTNumber").Value <> "" Then
                rpt.lblbillGSTIN.Text = "GSTIN : " & XMLNode.Attributes("GSTNumber").Value

            End If

            ' The delivery address spreads across labels: daddress2 holds Address1, daddress3
            ' holds Address2, and dpin holds Address3 with city and "-pincode".
            rpt.daddress3.Text = XMLNode.Attributes("Address2").Value & ","

            ' Both prefixes print whenever either number is present, so a mobile number "M" alone
            ' gives "Tele:,Ph:M".
            If (XMLNode.Attributes("LandLine").Value <> "" Or XMLNode.Attributes("Mobile").Value <> "") Then
                rpt.dtele.Text = "Tele:" & XMLNode.Attributes("LandLine").Value & ",Ph:" & XMLNode.Attributes("Mobile").Value
            End If




            rpt.dpin.Text = XMLNode.Attributes("Address3").Value & ", " & XMLNode.Attributes("CityName").Value & "-" & XMLNode.Attributes("Pincode").Value & "."


            If XMLNode.Attributes("GSTNumber").Value <> "" Then
                rpt.lbldeliveryGSTIN.Text = "GSTIN : " & XMLNode.Attributes("GSTNumber").Value

            End If

            If XMLNode.Attributes("StoreBrandName").Value <> "" Then
                rpt.cellbrandnames.Text = XMLNode.Attributes("StoreBrandName").Value
            End If

            ' The printed PO number is the series text directly followed by the number, for
            ' example series "PO" and number 15 give "PO15".
            rpt.cellpnumber.Text = Print_TransactionSeries & Print_TransactionNumber

            rpt.celldate.Text = Format(CType(TransDate, Date), "dd-MMM-yy")
            ' Val turns each header value into a number, giving 0 when the text has no leading
            ' digits. The empty format string gives general formatting, for example 12 prints as
            ' "12".
            rpt.celltotalqty.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("TotalQty")), "")
            rpt.cellTTotAmt.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("TotalAmount")), _MRPPrecision)
            rpt.cellgrossvalue.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("SubTotal")), _MRPPrecision)
            rpt.cellTotTaxAmt.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("TotalVat")), _MRPPrecision)

            ' sb is emptied so it can be reused to build the supplier's city and pincode line.
            sb.Remove(0, sb.Length)

            If dsWeltetra.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then

            End If

            sb.Remove(0, sb.Length)

            Try
                ' The supplier is looked up by the SupplierCode in the header row. Only
                ' SupplierNotFoundException is caught, which leaves the supplier labels blank
                ' while the report build continues. The ApplicationException thrown below and any
                ' other error escape to the outer handler.
                SupplierResult = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", CStr(dsWeltetra.Tables(0).Rows(0).Item("SupplierCode")))

                If SupplierResult.Contains("<SupplierDetails>") Then
                    SupplierXMLDoc = New XmlDocument
                    SupplierXMLDoc.LoadXml(SupplierResult)
                Else
                    Throw New ApplicationException(SupplierResult & "-ssp_GetSupplierDetails4PrintOut")
                End If

                SupplierXMLNode = SupplierXMLDoc.SelectSingleNode("//SupplierDetails/Supplier")

                ' Each supplier line that is present gets a trailing comma; blank parts leave
                ' their label untouched.
                If SupplierXMLNode.Attributes("SupplierName").Value <> String.Empty Then
                    rpt.saddress1.Text = SupplierXMLNode.Attributes("SupplierName").Value & ","
                End If

                If SupplierXMLNode.Attributes("SPAddress1").Value <> String.Empty Then
                    rpt.saddress2.Text = SupplierXMLNode.Attributes("SPAddress1").Value & ","
                End If

                If SupplierXMLNode.Attributes("SPAddress2").Value <> String.Empty Then
                    rpt.saddress3.Text = SupplierXMLNode.Attributes("SPAddress2").Value & ","
                End If

                If SupplierXMLNode.Attributes("SPAddress3").Value <> String.Empty Then
                    rpt.spin.Text = SupplierXMLNode.Attributes("SPAddress3").Value & ","

                End If

                ' City, CityName and Pincode are read from the supplier node. A zero
                ' City code skips the name, and a non-numeric one throws. The pincode gets the " -
                ' " separator only when a city name is already there, e.g. "CityName - Pincode",
                ' or just "Pincode" when City is 0.
                If CDbl(SupplierXMLNode.Attributes("City").Value) <> 0 Then
                    sb.Append(SupplierXMLNode.Attributes("CityName").Value)
                End If

                If SupplierXMLNode.Attributes("Pincode").Value <> String.Empty Then
                    If sb.ToString <> "" Then sb.Append(" - ")
                    sb.Append(SupplierXMLNode.Attributes("Pincode").Value)     'City Pincode
                End If

                rpt.lblCity.Text = sb.ToString

                'MOBILE AND LANDLINE FOR SUPPLIER

                If SupplierXMLNode.Attributes("SPLandLine").Value <> String.Empty Or SupplierXMLNode.Attributes("SPMobile").Value <> String.Empty Then
                    ' As with the delivery phone, both prefixes print when either the landline or
                    ' the mobile number is present.
                    rpt.stele.Text = "Tele:" & SupplierXMLNode.Attributes("SPLandLine").Value & ",Ph:" & SupplierXMLNode.Attributes("SPMobile").Value
                End If

                ''gstin FOR SUPPLIER
                If SupplierXMLNode.Attributes("GSTNumber").Value <> String.Empty Then
                    rpt.lblGSTIN.Text = "GSTIN :" & SupplierXMLNode.Attributes("GSTNumber").Value
                End If


            Catch ex As SupplierNotFoundException
                'NOP
            End Try

            ' Binding the detail band to the "Products" table makes it repeat once per product
            ' row.
            rpt.DetailReport.DataSource = ds4Detail
            rpt.DetailReport.DataMember = "Products"

            'TAX ARRAY
            TAXTABLE = New DataTable("TAX")
            ' TAXTABLE gathers one row per PurchaseTaxCode, holding that code's summed base values
            ' and VAT for the summary table.
            TAXTABLE.Columns.Add(New DataColumn("PurchaseTaxCode", System.Type.GetType("System.String")))
            TAXTABLE.Columns.Add(New DataColumn("TaxDescription", System.Type.GetType("System.String")))
            TAXTABLE.Columns.Add(New DataColumn("NetAmount", System.Type.GetType("System.Decimal")))
            TAXTABLE.Columns.Add(New DataColumn("Vat", System.Type.GetType("System.Decimal")))

            For c = 0 To ds4Detail.Tables(0).Rows.Count - 1

                ' Looks for an existing summary row with this line's tax code. For example, lines
                ' with code T1 at base 100, VAT 5 and at base 200, VAT 10 collapse into one row
                ' with NetAmount 300 and Vat 15. The last line's TaxDescription is the one kept.
                TaxArray = TAXTABLE.Select("PurchaseTaxCode='" & ds4Detail.Tables(0).Rows(c).Item("PurchaseTaxCode") & "'")
                If TaxArray.Length > 0 Then
                    TaxArray(0)("TaxDescription") = ds4Detail.Tables(0).Rows(c).Item("TaxDescription")
                    TaxArray(0)("NetAmount") = TaxArray(0)("NetAmount") + Val((ds4Detail.Tables(0).Rows(c).Item("BaseValue")))
                    TaxArray(0)("Vat") = TaxArray(0)("Vat") + Val((ds4Detail.Tables(0).Rows(c).Item("Vat")))
                Else
                    ' A code seen for the first time starts a new summary row, so summary rows
                    ' follow the order in which codes first appear among the detail lines.
                    row1 = TAXTABLE.NewRow
                    row1.Item("PurchaseTaxCode") = ds4Detail.Tables(0).Rows(c).Item("PurchaseTaxCode")
                    row1.Item("TaxDescription") = ds4Detail.Tables(0).Rows(c).Item("TaxDescription")
                    row1.Item("NetAmount") = Val(ds4Detail.Tables(0).Rows(c).Item("BaseValue"))
                    row1.Item("Vat") = Val(ds4Detail.Tables(0).Rows(c).Item("Vat"))

                    TAXTABLE.Rows.Add(row1)
                End If

            Next

            TAXTABLE.AcceptChanges()

            ' This bold font is applied only to the grand-total row added after the loop.
            Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold)

            ' Each tax code becomes one table row with four cells: description, net amount, VAT,
            ' and their sum, for example 300, 15 and 315.
            For c = 0 To TAXTABLE.Rows.Count - 1

                RowTotal = TAXTABLE.Rows(c)
                row = New XRTableRow
                cell = New XRTableCell

                cell.Text = RowTotal.Item("TaxDescription")
                cell.TextAlignment = TextAlignment.MiddleLeft
                cell.Borders = BorderSide.None
                row.Cells.Add(cell)


                cell = New XRTableCell
                cell.Text = Format(RowTotal.Item("NetAmount"), _MRPPrecision)
                cell.TextAlignment = TextAlignment.MiddleRight
                cell.Borders = BorderSide.None
                row.Cells.Add(cell)

                cell = New XRTableCell
                cell.Text = Format(RowTotal.Item("Vat"), _MRPPrecision)
                cell.TextAlignment = TextAlignment.MiddleRight
                cell.Borders = BorderSide.None
                row.Cells.Add(cell)

                cell = New XRTableCell
                cell.BorderColor = Drawing.Color.Black
                cell.TextAlignment = TextAlignment.MiddleRight
                cell.Text = Format(RowTotal.Item("NetAmount") + RowTotal.Item("Vat"), _MRPPrecision)
                cell.Borders = BorderSide.None
                row.Cells.Add(cell)

                rpt.TblTax.Rows.Add(row)

                ' Writes serial numbers 1 to n into the SNo column, which the detail XML must
                ' supply. This loop sits inside the tax loop, so it runs once per tax row and
                ' writes the same values each time.
                For i = 0 To ds4Detail.Tables(0).Rows.Count - 1
                    ds4Detail.Tables(0).Rows(i).Item("SNo") = i + 1
                Next
            Next


            ' The total row takes SubTotal, TotalVat and TotalAmount from the header row rather
            ' than summing TAXTABLE. It therefore shows the header's figures even if they differ
            ' from the per-code sums.
            row = New XRTableRow
            row.Font = Font

            cell = New XRTableCell
            cell.Text = "Total"
            cell.TextAlignment = TextAlignment.MiddleLeft
            cell.Borders = BorderSide.None
            row.Cells.Add(cell)

            'Total 
            cell = New XRTableCell
            cell.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("SubTotal")), _MRPPrecision)
            cell.TextAlignment = TextAlignment.MiddleRight
            cell.Borders = BorderSide.None
            row.Cells.Add(cell)

            'Tax
            cell = New XRTableCell
            cell.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("TotalVat")), _MRPPrecision)
            cell.TextAlignment = TextAlignment.MiddleRight
            cell.Borders = BorderSide.None
            row.Cells.Add(cell)

            'Net Amount 
            cell = New XRTableCell
            cell.Text = Format(Val(dsWeltetra.Tables(0).Rows(0).Item("TotalAmount")), _MRPPrecision)
            cell.TextAlignment = TextAlignment.MiddleRight
            cell.Borders = BorderSide.None
            row.Cells.Add(cell)


            rpt.TblTax.Rows.Add(row)

            'Product Details
            rpt.cellsno.DataBindings.Add("Text", ds4Detail, "Products.SNo")
            rpt.cellproduct.DataBindings.Add("Text", ds4Detail, "Products.ProductName")
            rpt.cellgean.DataBindings.Add("Text", ds4Detail, "Products.EANCode")
            rpt.cellHSNCode.DataBindings.Add("Text", ds4Detail, "Products.HSNCode")
            rpt.cellSize.DataBindings.Add("Text", ds4Detail, "Products.Size")
            rpt.cellColour.DataBindings.Add("Text", ds4Detail, "Products.Color")
            rpt.cellQty.DataBindings.Add("Text", ds4Detail, "Products.StockOrdered")
            rpt.cellPrice.DataBindings.Add("Text", ds4Detail, "Products.PurchasePrice", _StorePrecision4Reports)
            rpt.cellGrossAmt.DataBindings.Add("Text", ds4Detail, "Products.BaseValue", _StorePrecision4Reports)
            rpt.cellTaxDesc.DataBindings.Add("Text", ds4Detail, "Products.TaxDescription")
            rpt.cellTaxAmt.DataBindings.Add("Text", ds4Detail, "Products.Vat", _StorePrecision4Reports)
            rpt.cellTotAmt.DataBindings.Add("Text", ds4Detail, "Products.NetAmount", _StorePrecision4Reports)

            rpt.Visible = True

            Return rpt

        Catch ex As Exception
            ' Any failure, including the ApplicationExceptions above, goes back to the caller
            ' after Finally has run.
            Throw ex
        Finally
            ' Closing here covers both the success path and every exception path.
            If Not Con.State = ConnectionState.Closed Then
                Con.Close()
            End If
        End Try

    End Function


    ''' <summary>
    ''' FilePath, Mode, TerminalNumber, Type and ImagePath only keep their values; CreatePrint never
    ''' reads them.
    ''' </summary>
    Public Property FilePath As String Implements Shopaid.Interfaces.IPOPrint.FilePath
        Get
            FilePath = Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode As String Implements Shopaid.Interfaces.IPOPrint.Mode
        Get
            Mode = Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' StoreCode is sent as SCode in the order lookup and also passed to the store details
    ''' procedure.
    ''' </summary>
    Public Property StoreCode As Integer Implements Shopaid.Interfaces.IPOPrint.StoreCode
        Get
            StoreCode = Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber As Integer Implements Shopaid.Interfaces.IPOPrint.TerminalNumber
        Get
            TerminalNumber = Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' TransactionDate is sent as PODate and also formatted as the printed order date.
    ''' </summary>
    Public Property TransactionDate As Date Implements Shopaid.Interfaces.IPOPrint.TransactionDate
        Get
            TransactionDate = Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber As Integer Implements Shopaid.Interfaces.IPOPrint.TransactionNumber
        Get
            TransactionNumber = Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' TransactionSeries is used both in the lookup as POSeries and as the printed prefix of the PO
    ''' number.
    ''' </summary>
    Public Property TransactionSeries As String Implements Shopaid.Interfaces.IPOPrint.TransactionSeries
        Get
            TransactionSeries = Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type As String Implements Shopaid.Interfaces.IPOPrint.Type
        Get
            Type = Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' IsPending goes to the helpers as the Status parameter, so it controls which order record the
    ''' header and detail lookups match.
    ''' </summary>
    Public Property IsPending As Boolean Implements Shopaid.Interfaces.IPOPrint.IsPending
        Get
            IsPending = Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property

    Public Property ImagePath As String Implements Shopaid.Interfaces.IPOPrint.ImagePath
        Get
            ImagePath = Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property
End Class
