Imports Fennoren.ShopaidInterfaces.Core
Imports Fennoren.ShopaidExceptions.Core


Partial Public Class WeltetraPo
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Component Designer generated code "

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellsno = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellproduct = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellgean = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellHSNCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GrossAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltotalqty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellgrossvalue = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.tblHeaderOutTable = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellsupaddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.saddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.saddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.saddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.spin = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblCity = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow
        Me.stele = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow40 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblGSTIN = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.baddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.baddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.baddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.bpin = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.btele = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblbillGSTIN = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.billcst = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.daddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.daddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.daddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpin = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dtele = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lbldeliveryGSTIN = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.deliverycst = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellstoreinfo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellbaddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellbaddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblbname = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellpnumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celldate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellsdate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celledate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellbrandnames = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.TblTax = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSize = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellColour = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblHeaderOutTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader2, Me.GroupFooter1})
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10})
        Me.Detail1.Height = 25
        Me.Detail1.Name = "Detail1"
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 0)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32})
        Me.XrTable10.Size = New System.Drawing.Size(1300, 25)
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellsno, Me.cellproduct, Me.cellgean, Me.cellHSNCode, Me.cellSize, Me.cellColour, Me.cellQty, Me.cellPrice, Me.cellGrossAmt, Me.cellTaxDesc, Me.cellTaxAmt, Me.cellTotAmt})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(1300, 25)
        '
        'cellsno
        '
        Me.cellsno.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellsno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellsno.Location = New System.Drawing.Point(0, 0)
        Me.cellsno.Name = "cellsno"
        Me.cellsno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsno.Size = New System.Drawing.Size(50, 25)
        Me.cellsno.StylePriority.UseBorders = False
        Me.cellsno.StylePriority.UseFont = False
        Me.cellsno.StylePriority.UseTextAlignment = False
        Me.cellsno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellproduct
        '
        Me.cellproduct.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellproduct.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellproduct.Location = New System.Drawing.Point(50, 0)
        Me.cellproduct.Name = "cellproduct"
        Me.cellproduct.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellproduct.Size = New System.Drawing.Size(292, 25)
        Me.cellproduct.StylePriority.UseBorders = False
        Me.cellproduct.StylePriority.UseFont = False
        Me.cellproduct.StylePriority.UseTextAlignment = False
        Me.cellproduct.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellgean
        '
        Me.cellgean.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellgean.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellgean.Location = New System.Drawing.Point(342, 0)
        Me.cellgean.Name = "cellgean"
        Me.cellgean.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellgean.Size = New System.Drawing.Size(108, 25)
        Me.cellgean.StylePriority.UseBorders = False
        Me.cellgean.StylePriority.UseFont = False
        Me.cellgean.StylePriority.UseTextAlignment = False
        Me.cellgean.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHSNCode
        '
        Me.cellHSNCode.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHSNCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHSNCode.Location = New System.Drawing.Point(450, 0)
        Me.cellHSNCode.Name = "cellHSNCode"
        Me.cellHSNCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHSNCode.Size = New System.Drawing.Size(100, 25)
        Me.cellHSNCode.StylePriority.UseBorders = False
        Me.cellHSNCode.StylePriority.UseFont = False
        Me.cellHSNCode.StylePriority.UseTextAlignment = False
        Me.cellHSNCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(716, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(68, 25)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPrice
        '
        Me.cellPrice.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPrice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPrice.Location = New System.Drawing.Point(784, 0)
        Me.cellPrice.Name = "cellPrice"
        Me.cellPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPrice.Size = New System.Drawing.Size(91, 25)
        Me.cellPrice.StylePriority.UseBorders = False
        Me.cellPrice.StylePriority.UseFont = False
        Me.cellPrice.StylePriority.UseTextAlignment = False
        Me.cellPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellGrossAmt
        '
        Me.cellGrossAmt.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossAmt.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellGrossAmt.Location = New System.Drawing.Point(875, 0)
        Me.cellGrossAmt.Name = "cellGrossAmt"
        Me.cellGrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt.Size = New System.Drawing.Size(108, 25)
        Me.cellGrossAmt.StylePriority.UseBorders = False
        Me.cellGrossAmt.StylePriority.UseFont = False
        Me.cellGrossAmt.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTaxDesc
        '
        Me.cellTaxDesc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxDesc.Location = New System.Drawing.Point(983, 0)
        Me.cellTaxDesc.Name = "cellTaxDesc"
        Me.cellTaxDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxDesc.Size = New System.Drawing.Size(108, 25)
        Me.cellTaxDesc.StylePriority.UseBorders = False
        Me.cellTaxDesc.StylePriority.UseFont = False
        Me.cellTaxDesc.StylePriority.UseTextAlignment = False
        Me.cellTaxDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTaxAmt
        '
        Me.cellTaxAmt.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxAmt.Location = New System.Drawing.Point(1091, 0)
        Me.cellTaxAmt.Name = "cellTaxAmt"
        Me.cellTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxAmt.Size = New System.Drawing.Size(93, 25)
        Me.cellTaxAmt.StylePriority.UseBorders = False
        Me.cellTaxAmt.StylePriority.UseFont = False
        Me.cellTaxAmt.StylePriority.UseTextAlignment = False
        Me.cellTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTotAmt
        '
        Me.cellTotAmt.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotAmt.Location = New System.Drawing.Point(1184, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(116, 25)
        Me.cellTotAmt.StylePriority.UseBorders = False
        Me.cellTotAmt.StylePriority.UseFont = False
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.GroupHeader2.Height = 25
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable9.Size = New System.Drawing.Size(1300, 25)
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell18, Me.XrTableCell27, Me.XrTableCell25, Me.XrTableCell24, Me.XrTableCell19, Me.XrTableCell17, Me.XrTableCell20, Me.GrossAmt, Me.XrTableCell26})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(1300, 25)
        Me.XrTableRow31.StylePriority.UseBorders = False
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "S.No"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(50, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(292, 25)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Product"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(342, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(108, 25)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "EAN Code"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(450, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "HSNCode"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Location = New System.Drawing.Point(716, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(68, 25)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Qty"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(784, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(91, 25)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "UnitPrice"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell17.Location = New System.Drawing.Point(875, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(108, 25)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "GrossAmt"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Location = New System.Drawing.Point(983, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(108, 25)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "TaxDesc"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GrossAmt
        '
        Me.GrossAmt.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.GrossAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossAmt.Location = New System.Drawing.Point(1091, 0)
        Me.GrossAmt.Name = "GrossAmt"
        Me.GrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.GrossAmt.Size = New System.Drawing.Size(93, 25)
        Me.GrossAmt.StylePriority.UseBorders = False
        Me.GrossAmt.StylePriority.UseFont = False
        Me.GrossAmt.StylePriority.UseTextAlignment = False
        Me.GrossAmt.Text = "TaxAmt"
        Me.GrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell26.Location = New System.Drawing.Point(1184, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(116, 25)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "TotalAmt"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable11
        '
        Me.XrTable11.Location = New System.Drawing.Point(0, 0)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow33})
        Me.XrTable11.Size = New System.Drawing.Size(1300, 25)
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell37, Me.XrTableCell36, Me.XrTableCell29, Me.celltotalqty, Me.XrTableCell33, Me.cellgrossvalue, Me.celltax, Me.cellTotTaxAmt, Me.cellTTotAmt})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Size = New System.Drawing.Size(1300, 25)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell28.StylePriority.UseBorders = False
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Location = New System.Drawing.Point(50, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(292, 25)
        Me.XrTableCell31.StylePriority.UseBorders = False
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Location = New System.Drawing.Point(342, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(108, 25)
        Me.XrTableCell32.StylePriority.UseBorders = False
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Location = New System.Drawing.Point(633, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell29.StylePriority.UseBorders = False
        '
        'celltotalqty
        '
        Me.celltotalqty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.celltotalqty.Location = New System.Drawing.Point(716, 0)
        Me.celltotalqty.Name = "celltotalqty"
        Me.celltotalqty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotalqty.Size = New System.Drawing.Size(68, 25)
        Me.celltotalqty.StylePriority.UseBorders = False
        Me.celltotalqty.StylePriority.UseTextAlignment = False
        Me.celltotalqty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(784, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(91, 25)
        Me.XrTableCell33.StylePriority.UseBorders = False
        '
        'cellgrossvalue
        '
        Me.cellgrossvalue.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.cellgrossvalue.Location = New System.Drawing.Point(875, 0)
        Me.cellgrossvalue.Name = "cellgrossvalue"
        Me.cellgrossvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellgrossvalue.Size = New System.Drawing.Size(108, 25)
        Me.cellgrossvalue.StylePriority.UseBorders = False
        Me.cellgrossvalue.StylePriority.UseTextAlignment = False
        Me.cellgrossvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celltax
        '
        Me.celltax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.celltax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltax.Location = New System.Drawing.Point(983, 0)
        Me.celltax.Name = "celltax"
        Me.celltax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltax.Size = New System.Drawing.Size(108, 25)
        Me.celltax.StylePriority.UseBorders = False
        Me.celltax.StylePriority.UseFont = False
        Me.celltax.StylePriority.UseTextAlignment = False
        Me.celltax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTotTaxAmt
        '
        Me.cellTotTaxAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotTaxAmt.Location = New System.Drawing.Point(1091, 0)
        Me.cellTotTaxAmt.Name = "cellTotTaxAmt"
        Me.cellTotTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotTaxAmt.Size = New System.Drawing.Size(94, 25)
        Me.cellTotTaxAmt.StylePriority.UseBorders = False
        Me.cellTotTaxAmt.StylePriority.UseTextAlignment = False
        Me.cellTotTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTTotAmt
        '
        Me.cellTTotAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTTotAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTTotAmt.Location = New System.Drawing.Point(1185, 0)
        Me.cellTTotAmt.Name = "cellTTotAmt"
        Me.cellTTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTTotAmt.Size = New System.Drawing.Size(115, 25)
        Me.cellTTotAmt.StylePriority.UseBorders = False
        Me.cellTTotAmt.StylePriority.UseFont = False
        Me.cellTTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblHeaderOutTable})
        Me.ReportHeader.Height = 433
        Me.ReportHeader.Name = "ReportHeader"
        '
        'tblHeaderOutTable
        '
        Me.tblHeaderOutTable.Location = New System.Drawing.Point(0, 0)
        Me.tblHeaderOutTable.Name = "tblHeaderOutTable"
        Me.tblHeaderOutTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.tblHeaderOutTable.Size = New System.Drawing.Size(1300, 433)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1300, 433)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable1, Me.XrTable4, Me.XrTable2})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(1300, 433)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.BorderWidth = 1
        Me.XrTable3.Location = New System.Drawing.Point(0, 222)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.Size = New System.Drawing.Size(1300, 210)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellsupaddress, Me.XrTableCell2, Me.XrTableCell6})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1300, 210)
        '
        'cellsupaddress
        '
        Me.cellsupaddress.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.cellsupaddress.Location = New System.Drawing.Point(0, 0)
        Me.cellsupaddress.Name = "cellsupaddress"
        Me.cellsupaddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsupaddress.Size = New System.Drawing.Size(383, 210)
        Me.cellsupaddress.Text = "cellsupaddress"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Location = New System.Drawing.Point(0, 3)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow25, Me.XrTableRow35, Me.XrTableRow40})
        Me.XrTable6.Size = New System.Drawing.Size(383, 207)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(383, 26)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(383, 26)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.Text = "Supplier Name & Address :"
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.saddress1})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(383, 26)
        '
        'saddress1
        '
        Me.saddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.saddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saddress1.Location = New System.Drawing.Point(0, 0)
        Me.saddress1.Name = "saddress1"
        Me.saddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.saddress1.Size = New System.Drawing.Size(383, 26)
        Me.saddress1.StylePriority.UseBorders = False
        Me.saddress1.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.saddress2})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(383, 26)
        '
        'saddress2
        '
        Me.saddress2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.saddress2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saddress2.Location = New System.Drawing.Point(0, 0)
        Me.saddress2.Name = "saddress2"
        Me.saddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.saddress2.Size = New System.Drawing.Size(383, 26)
        Me.saddress2.StylePriority.UseBorders = False
        Me.saddress2.StylePriority.UseFont = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.saddress3})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(383, 26)
        '
        'saddress3
        '
        Me.saddress3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.saddress3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saddress3.Location = New System.Drawing.Point(0, 0)
        Me.saddress3.Name = "saddress3"
        Me.saddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.saddress3.Size = New System.Drawing.Size(383, 26)
        Me.saddress3.StylePriority.UseBorders = False
        Me.saddress3.StylePriority.UseFont = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.spin})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(383, 26)
        '
        'spin
        '
        Me.spin.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.spin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spin.Location = New System.Drawing.Point(0, 0)
        Me.spin.Name = "spin"
        Me.spin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.spin.Size = New System.Drawing.Size(383, 26)
        Me.spin.StylePriority.UseBorders = False
        Me.spin.StylePriority.UseFont = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblCity})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(383, 26)
        '
        'lblCity
        '
        Me.lblCity.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(0, 0)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCity.Size = New System.Drawing.Size(383, 26)
        Me.lblCity.StylePriority.UseBorders = False
        Me.lblCity.StylePriority.UseFont = False
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.stele})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(383, 26)
        '
        'stele
        '
        Me.stele.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.stele.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stele.Location = New System.Drawing.Point(0, 0)
        Me.stele.Name = "stele"
        Me.stele.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.stele.Size = New System.Drawing.Size(383, 26)
        Me.stele.StylePriority.UseBorders = False
        Me.stele.StylePriority.UseFont = False
        '
        'XrTableRow40
        '
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblGSTIN})
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Size = New System.Drawing.Size(383, 25)
        '
        'lblGSTIN
        '
        Me.lblGSTIN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGSTIN.Location = New System.Drawing.Point(0, 0)
        Me.lblGSTIN.Name = "lblGSTIN"
        Me.lblGSTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGSTIN.Size = New System.Drawing.Size(383, 25)
        Me.lblGSTIN.StylePriority.UseBorders = False
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.XrTableCell2.Location = New System.Drawing.Point(383, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(450, 210)
        Me.XrTableCell2.Text = "XrTableCell2"
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(0, 8)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow26, Me.XrTableRow36, Me.XrTableRow29})
        Me.XrTable7.Size = New System.Drawing.Size(442, 200)
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(442, 25)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(442, 25)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = "Billing Address :"
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.baddress1})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(442, 25)
        '
        'baddress1
        '
        Me.baddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.baddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baddress1.Location = New System.Drawing.Point(0, 0)
        Me.baddress1.Name = "baddress1"
        Me.baddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.baddress1.Size = New System.Drawing.Size(442, 25)
        Me.baddress1.StylePriority.UseBorders = False
        Me.baddress1.StylePriority.UseFont = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.baddress2})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(442, 25)
        '
        'baddress2
        '
        Me.baddress2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.baddress2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baddress2.Location = New System.Drawing.Point(0, 0)
        Me.baddress2.Name = "baddress2"
        Me.baddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.baddress2.Size = New System.Drawing.Size(442, 25)
        Me.baddress2.StylePriority.UseBorders = False
        Me.baddress2.StylePriority.UseFont = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.baddress3})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(442, 25)
        '
        'baddress3
        '
        Me.baddress3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.baddress3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baddress3.Location = New System.Drawing.Point(0, 0)
        Me.baddress3.Name = "baddress3"
        Me.baddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.baddress3.Size = New System.Drawing.Size(442, 25)
        Me.baddress3.StylePriority.UseBorders = False
        Me.baddress3.StylePriority.UseFont = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.bpin})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(442, 25)
        '
        'bpin
        '
        Me.bpin.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.bpin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bpin.Location = New System.Drawing.Point(0, 0)
        Me.bpin.Name = "bpin"
        Me.bpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.bpin.Size = New System.Drawing.Size(442, 25)
        Me.bpin.StylePriority.UseBorders = False
        Me.bpin.StylePriority.UseFont = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.btele})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(442, 25)
        '
        'btele
        '
        Me.btele.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.btele.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btele.Location = New System.Drawing.Point(0, 0)
        Me.btele.Name = "btele"
        Me.btele.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.btele.Size = New System.Drawing.Size(442, 25)
        Me.btele.StylePriority.UseBorders = False
        Me.btele.StylePriority.UseFont = False
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblbillGSTIN})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(442, 25)
        '
        'lblbillGSTIN
        '
        Me.lblbillGSTIN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblbillGSTIN.Location = New System.Drawing.Point(0, 0)
        Me.lblbillGSTIN.Name = "lblbillGSTIN"
        Me.lblbillGSTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblbillGSTIN.Size = New System.Drawing.Size(442, 25)
        Me.lblbillGSTIN.StylePriority.UseBorders = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.billcst})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(442, 25)
        '
        'billcst
        '
        Me.billcst.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.billcst.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.billcst.Location = New System.Drawing.Point(0, 0)
        Me.billcst.Name = "billcst"
        Me.billcst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.billcst.Size = New System.Drawing.Size(442, 25)
        Me.billcst.StylePriority.UseBorders = False
        Me.billcst.StylePriority.UseFont = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.XrTableCell6.Location = New System.Drawing.Point(833, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(467, 210)
        Me.XrTableCell6.Text = "XrTableCell6"
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 8)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20, Me.XrTableRow21, Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24, Me.XrTableRow27, Me.XrTableRow37, Me.XrTableRow30})
        Me.XrTable8.Size = New System.Drawing.Size(458, 200)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(458, 25)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(458, 25)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.Text = "The Delivery Address :"
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.daddress1})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(458, 25)
        '
        'daddress1
        '
        Me.daddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.daddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daddress1.Location = New System.Drawing.Point(0, 0)
        Me.daddress1.Name = "daddress1"
        Me.daddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.daddress1.Size = New System.Drawing.Size(458, 25)
        Me.daddress1.StylePriority.UseBorders = False
        Me.daddress1.StylePriority.UseFont = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.daddress2})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(458, 25)
        '
        'daddress2
        '
        Me.daddress2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.daddress2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daddress2.Location = New System.Drawing.Point(0, 0)
        Me.daddress2.Name = "daddress2"
        Me.daddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.daddress2.Size = New System.Drawing.Size(458, 25)
        Me.daddress2.StylePriority.UseBorders = False
        Me.daddress2.StylePriority.UseFont = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.daddress3})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(458, 25)
        '
        'daddress3
        '
        Me.daddress3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.daddress3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daddress3.Location = New System.Drawing.Point(0, 0)
        Me.daddress3.Name = "daddress3"
        Me.daddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.daddress3.Size = New System.Drawing.Size(458, 25)
        Me.daddress3.StylePriority.UseBorders = False
        Me.daddress3.StylePriority.UseFont = False
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpin})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(458, 25)
        '
        'dpin
        '
        Me.dpin.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.dpin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpin.Location = New System.Drawing.Point(0, 0)
        Me.dpin.Name = "dpin"
        Me.dpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dpin.Size = New System.Drawing.Size(458, 25)
        Me.dpin.StylePriority.UseBorders = False
        Me.dpin.StylePriority.UseFont = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dtele})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(458, 25)
        '
        'dtele
        '
        Me.dtele.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.dtele.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtele.Location = New System.Drawing.Point(0, 0)
        Me.dtele.Name = "dtele"
        Me.dtele.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.dtele.Size = New System.Drawing.Size(458, 25)
        Me.dtele.StylePriority.UseBorders = False
        Me.dtele.StylePriority.UseFont = False
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lbldeliveryGSTIN})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Size = New System.Drawing.Size(458, 25)
        '
        'lbldeliveryGSTIN
        '
        Me.lbldeliveryGSTIN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbldeliveryGSTIN.Location = New System.Drawing.Point(0, 0)
        Me.lbldeliveryGSTIN.Name = "lbldeliveryGSTIN"
        Me.lbldeliveryGSTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbldeliveryGSTIN.Size = New System.Drawing.Size(458, 25)
        Me.lbldeliveryGSTIN.StylePriority.UseBorders = False
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.deliverycst})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(458, 25)
        '
        'deliverycst
        '
        Me.deliverycst.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.deliverycst.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deliverycst.Location = New System.Drawing.Point(0, 0)
        Me.deliverycst.Name = "deliverycst"
        Me.deliverycst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.deliverycst.Size = New System.Drawing.Size(458, 25)
        Me.deliverycst.StylePriority.UseBorders = False
        Me.deliverycst.StylePriority.UseFont = False
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.Size = New System.Drawing.Size(1299, 75)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellstoreinfo})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1299, 75)
        '
        'cellstoreinfo
        '
        Me.cellstoreinfo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellstoreinfo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellbaddress1, Me.cellbaddress, Me.lblbname})
        Me.cellstoreinfo.Location = New System.Drawing.Point(0, 0)
        Me.cellstoreinfo.Name = "cellstoreinfo"
        Me.cellstoreinfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellstoreinfo.Size = New System.Drawing.Size(1299, 75)
        Me.cellstoreinfo.StylePriority.UseBorders = False
        '
        'cellbaddress1
        '
        Me.cellbaddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellbaddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellbaddress1.Location = New System.Drawing.Point(2, 50)
        Me.cellbaddress1.Name = "cellbaddress1"
        Me.cellbaddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellbaddress1.Size = New System.Drawing.Size(1296, 15)
        Me.cellbaddress1.StylePriority.UseBorders = False
        Me.cellbaddress1.StylePriority.UseFont = False
        Me.cellbaddress1.StylePriority.UseTextAlignment = False
        Me.cellbaddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellbaddress
        '
        Me.cellbaddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellbaddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellbaddress.Location = New System.Drawing.Point(2, 25)
        Me.cellbaddress.Name = "cellbaddress"
        Me.cellbaddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellbaddress.Size = New System.Drawing.Size(1296, 25)
        Me.cellbaddress.StylePriority.UseBorders = False
        Me.cellbaddress.StylePriority.UseFont = False
        Me.cellbaddress.StylePriority.UseTextAlignment = False
        Me.cellbaddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblbname
        '
        Me.lblbname.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblbname.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbname.Location = New System.Drawing.Point(2, 8)
        Me.lblbname.Name = "lblbname"
        Me.lblbname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblbname.Size = New System.Drawing.Size(1296, 17)
        Me.lblbname.StylePriority.UseBorders = False
        Me.lblbname.StylePriority.UseFont = False
        Me.lblbname.StylePriority.UseTextAlignment = False
        Me.lblbname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Location = New System.Drawing.Point(0, 117)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable4.Size = New System.Drawing.Size(1274, 105)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell7})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(1274, 105)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(832, 105)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Text = "XrTableCell8"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9})
        Me.XrTable5.Size = New System.Drawing.Size(830, 108)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell23, Me.cellpnumber})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(830, 28)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(100, 28)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Po Number"
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(8, 28)
        Me.XrTableCell23.Text = ":"
        '
        'cellpnumber
        '
        Me.cellpnumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellpnumber.Location = New System.Drawing.Point(108, 0)
        Me.cellpnumber.Name = "cellpnumber"
        Me.cellpnumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellpnumber.Size = New System.Drawing.Size(722, 28)
        Me.cellpnumber.StylePriority.UseBorders = False
        Me.cellpnumber.StylePriority.UseFont = False
        Me.cellpnumber.StylePriority.UseTextAlignment = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell34, Me.celldate})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(830, 28)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(100, 28)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "Date "
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(8, 28)
        Me.XrTableCell34.Text = ":"
        '
        'celldate
        '
        Me.celldate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celldate.Location = New System.Drawing.Point(108, 0)
        Me.celldate.Name = "celldate"
        Me.celldate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celldate.Size = New System.Drawing.Size(722, 28)
        Me.celldate.StylePriority.UseFont = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell42, Me.cellsdate})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(830, 28)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(100, 28)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = "Shipment Date "
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(8, 28)
        Me.XrTableCell42.Text = ":"
        '
        'cellsdate
        '
        Me.cellsdate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellsdate.Location = New System.Drawing.Point(108, 0)
        Me.cellsdate.Name = "cellsdate"
        Me.cellsdate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsdate.Size = New System.Drawing.Size(722, 28)
        Me.cellsdate.StylePriority.UseFont = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell43, Me.celledate})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(830, 24)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(100, 24)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Text = "Po Expiry Date"
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(8, 24)
        Me.XrTableCell43.Text = ":"
        '
        'celledate
        '
        Me.celledate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celledate.Location = New System.Drawing.Point(108, 0)
        Me.celledate.Name = "celledate"
        Me.celledate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celledate.Size = New System.Drawing.Size(722, 24)
        Me.celledate.StylePriority.UseFont = False
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1})
        Me.XrTableCell7.Location = New System.Drawing.Point(832, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(442, 105)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.BorderWidth = 0
        Me.XrPictureBox1.Location = New System.Drawing.Point(35, 8)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(400, 83)
        Me.XrPictureBox1.StylePriority.UseBorderWidth = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Location = New System.Drawing.Point(0, 75)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.Size = New System.Drawing.Size(1300, 42)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1300, 42)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(1300, 42)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "PURCHASE ORDER"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.ReportFooter.Height = 154
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable12
        '
        Me.XrTable12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow34})
        Me.XrTable12.Size = New System.Drawing.Size(1300, 150)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell38})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(1300, 150)
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.cellbrandnames, Me.XrLabel3, Me.XrLabel2})
        Me.XrTableCell30.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(716, 150)
        Me.XrTableCell30.Text = "XrTableCell30"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(8, 17)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Prepared by :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellbrandnames
        '
        Me.cellbrandnames.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellbrandnames.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellbrandnames.Location = New System.Drawing.Point(100, 67)
        Me.cellbrandnames.Name = "cellbrandnames"
        Me.cellbrandnames.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellbrandnames.Size = New System.Drawing.Size(233, 25)
        Me.cellbrandnames.StylePriority.UseBorders = False
        Me.cellbrandnames.StylePriority.UseFont = False
        Me.cellbrandnames.StylePriority.UseTextAlignment = False
        Me.cellbrandnames.Text = "cellbrandnames"
        Me.cellbrandnames.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(142, 108)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(142, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Autorised signatory"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(358, 17)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Checked by :"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TblTax})
        Me.XrTableCell38.Location = New System.Drawing.Point(716, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell38.Size = New System.Drawing.Size(584, 150)
        '
        'TblTax
        '
        Me.TblTax.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TblTax.Location = New System.Drawing.Point(75, 17)
        Me.TblTax.Name = "TblTax"
        Me.TblTax.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow38})
        Me.TblTax.Size = New System.Drawing.Size(418, 25)
        Me.TblTax.StylePriority.UseBorders = False
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell41, Me.XrTableCell40})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(418, 25)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "TaxDescription"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Location = New System.Drawing.Point(117, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "TaxableValue"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell41.Location = New System.Drawing.Point(234, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(88, 25)
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.StylePriority.UseFont = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.Text = "TaxAmt"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell40.Location = New System.Drawing.Point(322, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(96, 25)
        Me.XrTableCell40.StylePriority.UseBorders = False
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.Text = "TotalAmt"
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2})
        Me.DetailReport1.Level = 1
        Me.DetailReport1.Name = "DetailReport1"
        '
        'Detail2
        '
        Me.Detail2.Height = 0
        Me.Detail2.Name = "Detail2"
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell25.Location = New System.Drawing.Point(633, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Colour"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell27.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Size"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellSize
        '
        Me.cellSize.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSize.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSize.Location = New System.Drawing.Point(550, 0)
        Me.cellSize.Name = "cellSize"
        Me.cellSize.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSize.Size = New System.Drawing.Size(83, 25)
        Me.cellSize.StylePriority.UseBorders = False
        Me.cellSize.StylePriority.UseFont = False
        Me.cellSize.StylePriority.UseTextAlignment = False
        Me.cellSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellColour
        '
        Me.cellColour.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellColour.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellColour.Location = New System.Drawing.Point(633, 0)
        Me.cellColour.Name = "cellColour"
        Me.cellColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellColour.Size = New System.Drawing.Size(83, 25)
        Me.cellColour.StylePriority.UseBorders = False
        Me.cellColour.StylePriority.UseFont = False
        Me.cellColour.StylePriority.UseTextAlignment = False
        Me.cellColour.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell36.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell36.StylePriority.UseBorders = False
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell37.Location = New System.Drawing.Point(450, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell37.StylePriority.UseBorders = False
        '
        'WeltetraPo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.DetailReport, Me.ReportHeader, Me.ReportFooter, Me.DetailReport1})
        Me.PageWidth = 1500
        Me.PaperKind = System.Drawing.Printing.PaperKind.Standard15x11
        Me.Version = "8.2"
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblHeaderOutTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
