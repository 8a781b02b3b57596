Namespace Jalribex4
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jalribex4Retail
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Jalribex4Retail))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellUPC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHSN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDisc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellPrice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellCGST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSGST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Disc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSGST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.LblChangeDue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotCGST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.TotalVAT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalSGST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotDisc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TableDes = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Celltender = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.LblLogo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellInvoice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Celldatel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellServed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellServedVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellCasName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellCasNameVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellCashName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellNameVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellEmpty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellEmmty1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellcustID = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellcustIDVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellContact = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellContactVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.LblTin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.LblTinVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.LblPMC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.LblBillName = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblAddress2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblAddress1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.LblTerms = New DevExpress.XtraReports.UI.XRRichText()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable5.Size = New System.Drawing.Size(690, 20)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellUPC, Me.cellHSN, Me.CellDesc, Me.CellQty, Me.CellMRP, Me.CellDisc, Me.CellPrice, Me.CellCGST, Me.CellSGST, Me.CellAmount})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(690, 20)
        Me.XrTableRow10.StylePriority.UseBorders = False
        '
        'cellUPC
        '
        Me.cellUPC.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellUPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUPC.Location = New System.Drawing.Point(0, 0)
        Me.cellUPC.Name = "cellUPC"
        Me.cellUPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUPC.Size = New System.Drawing.Size(92, 20)
        Me.cellUPC.StylePriority.UseBorders = False
        Me.cellUPC.StylePriority.UseFont = False
        Me.cellUPC.StylePriority.UseTextAlignment = False
        Me.cellUPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellHSN
        '
        Me.cellHSN.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellHSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHSN.Location = New System.Drawing.Point(92, 0)
        Me.cellHSN.Name = "cellHSN"
        Me.cellHSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHSN.Size = New System.Drawing.Size(60, 20)
        Me.cellHSN.StylePriority.UseBorders = False
        Me.cellHSN.StylePriority.UseFont = False
        Me.cellHSN.StylePriority.UseTextAlignment = False
        Me.cellHSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellDesc
        '
        Me.CellDesc.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDesc.Location = New System.Drawing.Point(152, 0)
        Me.CellDesc.Multiline = True
        Me.CellDesc.Name = "CellDesc"
        Me.CellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDesc.Size = New System.Drawing.Size(156, 20)
        Me.CellDesc.StylePriority.UseBorders = False
        Me.CellDesc.StylePriority.UseFont = False
        Me.CellDesc.StylePriority.UseTextAlignment = False
        Me.CellDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellQty
        '
        Me.CellQty.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellQty.Location = New System.Drawing.Point(308, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(47, 20)
        Me.CellQty.StylePriority.UseBorders = False
        Me.CellQty.StylePriority.UseFont = False
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.CellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellMRP
        '
        Me.CellMRP.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellMRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMRP.Location = New System.Drawing.Point(355, 0)
        Me.CellMRP.Name = "CellMRP"
        Me.CellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMRP.Size = New System.Drawing.Size(60, 20)
        Me.CellMRP.StylePriority.UseBorders = False
        Me.CellMRP.StylePriority.UseFont = False
        Me.CellMRP.StylePriority.UseTextAlignment = False
        Me.CellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellDisc
        '
        Me.CellDisc.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDisc.Location = New System.Drawing.Point(415, 0)
        Me.CellDisc.Name = "CellDisc"
        Me.CellDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDisc.Size = New System.Drawing.Size(50, 20)
        Me.CellDisc.StylePriority.UseBorders = False
        Me.CellDisc.StylePriority.UseFont = False
        Me.CellDisc.StylePriority.UseTextAlignment = False
        Me.CellDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellPrice
        '
        Me.CellPrice.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPrice.Location = New System.Drawing.Point(465, 0)
        Me.CellPrice.Name = "CellPrice"
        Me.CellPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPrice.Size = New System.Drawing.Size(68, 20)
        Me.CellPrice.StylePriority.UseBorders = False
        Me.CellPrice.StylePriority.UseFont = False
        Me.CellPrice.StylePriority.UseTextAlignment = False
        Me.CellPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellCGST
        '
        Me.CellCGST.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellCGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellCGST.Location = New System.Drawing.Point(533, 0)
        Me.CellCGST.Name = "CellCGST"
        Me.CellCGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCGST.Size = New System.Drawing.Size(38, 20)
        Me.CellCGST.StylePriority.UseBorders = False
        Me.CellCGST.StylePriority.UseFont = False
        Me.CellCGST.StylePriority.UseTextAlignment = False
        Me.CellCGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellSGST
        '
        Me.CellSGST.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellSGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellSGST.Location = New System.Drawing.Point(571, 0)
        Me.CellSGST.Name = "CellSGST"
        Me.CellSGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSGST.Size = New System.Drawing.Size(48, 20)
        Me.CellSGST.StylePriority.UseBorders = False
        Me.CellSGST.StylePriority.UseFont = False
        Me.CellSGST.StylePriority.UseTextAlignment = False
        Me.CellSGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellAmount
        '
        Me.CellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmount.Location = New System.Drawing.Point(619, 0)
        Me.CellAmount.Name = "CellAmount"
        Me.CellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmount.Size = New System.Drawing.Size(71, 20)
        Me.CellAmount.StylePriority.UseBorders = False
        Me.CellAmount.StylePriority.UseFont = False
        Me.CellAmount.StylePriority.UseTextAlignment = False
        Me.CellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.PageHeader.Height = 20
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable4.Size = New System.Drawing.Size(690, 20)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell14, Me.XrTableCell1, Me.XrTableCell5, Me.XrTableCell2, Me.Disc, Me.XrTableCell4, Me.XrTableCell8, Me.lblSGST, Me.XrTableCell3})
        Me.XrTableRow9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(690, 20)
        Me.XrTableRow9.StylePriority.UseBorders = False
        Me.XrTableRow9.StylePriority.UseFont = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(92, 20)
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "UPC"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(92, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(60, 20)
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "HSNCode"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(152, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(156, 20)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Description"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(308, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(47, 20)
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Qty"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Location = New System.Drawing.Point(355, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(60, 20)
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "MRP"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Disc
        '
        Me.Disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disc.Location = New System.Drawing.Point(415, 0)
        Me.Disc.Name = "Disc"
        Me.Disc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Disc.Size = New System.Drawing.Size(50, 20)
        Me.Disc.StylePriority.UseFont = False
        Me.Disc.StylePriority.UseTextAlignment = False
        Me.Disc.Text = "Disc"
        Me.Disc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Location = New System.Drawing.Point(465, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(68, 20)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Base Price"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Location = New System.Drawing.Point(533, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(38, 20)
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "CGST %"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSGST
        '
        Me.lblSGST.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSGST.Location = New System.Drawing.Point(571, 0)
        Me.lblSGST.Name = "lblSGST"
        Me.lblSGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSGST.Size = New System.Drawing.Size(48, 20)
        Me.lblSGST.StylePriority.UseBorders = False
        Me.lblSGST.StylePriority.UseFont = False
        Me.lblSGST.StylePriority.UseTextAlignment = False
        Me.lblSGST.Text = "SGST %"
        Me.lblSGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(619, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(71, 20)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "TotVal Of   Supply"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable6, Me.TableDes})
        Me.GroupFooter1.Height = 160
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(510, 80)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable3.Size = New System.Drawing.Size(180, 20)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.LblChangeDue})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(180, 20)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(106, 20)
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Change Due"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'LblChangeDue
        '
        Me.LblChangeDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChangeDue.Location = New System.Drawing.Point(106, 0)
        Me.LblChangeDue.Name = "LblChangeDue"
        Me.LblChangeDue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblChangeDue.Size = New System.Drawing.Size(74, 20)
        Me.LblChangeDue.StylePriority.UseFont = False
        Me.LblChangeDue.StylePriority.UseTextAlignment = False
        Me.LblChangeDue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13})
        Me.XrTable6.Size = New System.Drawing.Size(690, 80)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.cellTotCGST})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(690, 20)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(619, 20)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Total CGST"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotCGST
        '
        Me.cellTotCGST.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTotCGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotCGST.Location = New System.Drawing.Point(619, 0)
        Me.cellTotCGST.Name = "cellTotCGST"
        Me.cellTotCGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotCGST.Size = New System.Drawing.Size(71, 20)
        Me.cellTotCGST.StylePriority.UseBorders = False
        Me.cellTotCGST.StylePriority.UseFont = False
        Me.cellTotCGST.StylePriority.UseTextAlignment = False
        Me.cellTotCGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.TotalVAT, Me.CellTotalSGST})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(690, 20)
        '
        'TotalVAT
        '
        Me.TotalVAT.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.TotalVAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalVAT.Location = New System.Drawing.Point(0, 0)
        Me.TotalVAT.Name = "TotalVAT"
        Me.TotalVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotalVAT.Size = New System.Drawing.Size(619, 20)
        Me.TotalVAT.StylePriority.UseBorders = False
        Me.TotalVAT.StylePriority.UseFont = False
        Me.TotalVAT.StylePriority.UseTextAlignment = False
        Me.TotalVAT.Text = "Total SGST"
        Me.TotalVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotalSGST
        '
        Me.CellTotalSGST.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellTotalSGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotalSGST.Location = New System.Drawing.Point(619, 0)
        Me.CellTotalSGST.Name = "CellTotalSGST"
        Me.CellTotalSGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalSGST.Size = New System.Drawing.Size(71, 20)
        Me.CellTotalSGST.StylePriority.UseBorders = False
        Me.CellTotalSGST.StylePriority.UseFont = False
        Me.CellTotalSGST.StylePriority.UseTextAlignment = False
        Me.CellTotalSGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.CellTotDisc})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(690, 20)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(619, 20)
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Total Discount"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotDisc
        '
        Me.CellTotDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotDisc.Location = New System.Drawing.Point(619, 0)
        Me.CellTotDisc.Name = "CellTotDisc"
        Me.CellTotDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotDisc.Size = New System.Drawing.Size(71, 20)
        Me.CellTotDisc.StylePriority.UseFont = False
        Me.CellTotDisc.StylePriority.UseTextAlignment = False
        Me.CellTotDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.CellTotAmt})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(690, 20)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(619, 20)
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Total"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotAmt
        '
        Me.CellTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotAmt.Location = New System.Drawing.Point(619, 0)
        Me.CellTotAmt.Name = "CellTotAmt"
        Me.CellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotAmt.Size = New System.Drawing.Size(71, 20)
        Me.CellTotAmt.StylePriority.UseFont = False
        Me.CellTotAmt.StylePriority.UseTextAlignment = False
        Me.CellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TableDes
        '
        Me.TableDes.Location = New System.Drawing.Point(0, 100)
        Me.TableDes.Name = "TableDes"
        Me.TableDes.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.TableDes.Size = New System.Drawing.Size(690, 60)
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell15})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(690, 20)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(118, 20)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Payment Details : "
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrTableCell15.Location = New System.Drawing.Point(118, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(572, 20)
        Me.XrTableCell15.StylePriority.UseFont = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell20})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(690, 20)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(230, 20)
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Tender Name"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(230, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(230, 20)
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Type"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Location = New System.Drawing.Point(460, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(230, 20)
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Amount"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Celltender, Me.CellType, Me.CellAmt})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(690, 20)
        '
        'Celltender
        '
        Me.Celltender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Celltender.Location = New System.Drawing.Point(0, 0)
        Me.Celltender.Name = "Celltender"
        Me.Celltender.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Celltender.Size = New System.Drawing.Size(230, 20)
        Me.Celltender.StylePriority.UseFont = False
        Me.Celltender.StylePriority.UseTextAlignment = False
        Me.Celltender.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellType
        '
        Me.CellType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CellType.Location = New System.Drawing.Point(230, 0)
        Me.CellType.Name = "CellType"
        Me.CellType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellType.Size = New System.Drawing.Size(230, 20)
        Me.CellType.StylePriority.UseFont = False
        Me.CellType.StylePriority.UseTextAlignment = False
        Me.CellType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellAmt
        '
        Me.CellAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmt.Location = New System.Drawing.Point(460, 0)
        Me.CellAmt.Name = "CellAmt"
        Me.CellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmt.Size = New System.Drawing.Size(230, 20)
        Me.CellAmt.StylePriority.UseFont = False
        Me.CellAmt.StylePriority.UseTextAlignment = False
        Me.CellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.LblLogo, Me.XrTable8, Me.XrTable2, Me.XrTable1, Me.LblBillName, Me.LblAddress2, Me.lblStoreBrandName, Me.LblAddress1})
        Me.ReportHeader.Height = 231
        Me.ReportHeader.Name = "ReportHeader"
        '
        'LblLogo
        '
        Me.LblLogo.Location = New System.Drawing.Point(0, 0)
        Me.LblLogo.Name = "LblLogo"
        Me.LblLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblLogo.Size = New System.Drawing.Size(691, 2)
        Me.LblLogo.StylePriority.UseTextAlignment = False
        Me.LblLogo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 206)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable8.Size = New System.Drawing.Size(690, 25)
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(690, 25)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(690, 25)
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Whether reverse charge applicable : No"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 106)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6})
        Me.XrTable2.Size = New System.Drawing.Size(690, 100)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellInvoice, Me.cellInvoiceNo, Me.Celldatel, Me.cellDate})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(690, 25)
        '
        'CellInvoice
        '
        Me.CellInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellInvoice.Location = New System.Drawing.Point(0, 0)
        Me.CellInvoice.Name = "CellInvoice"
        Me.CellInvoice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellInvoice.Size = New System.Drawing.Size(117, 25)
        Me.CellInvoice.StylePriority.UseFont = False
        Me.CellInvoice.StylePriority.UseTextAlignment = False
        Me.CellInvoice.Text = "Invoice No  : "
        Me.CellInvoice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvoiceNo
        '
        Me.cellInvoiceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceNo.Location = New System.Drawing.Point(117, 0)
        Me.cellInvoiceNo.Name = "cellInvoiceNo"
        Me.cellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceNo.Size = New System.Drawing.Size(245, 25)
        Me.cellInvoiceNo.StylePriority.UseFont = False
        Me.cellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Celldatel
        '
        Me.Celldatel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Celldatel.Location = New System.Drawing.Point(362, 0)
        Me.Celldatel.Name = "Celldatel"
        Me.Celldatel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Celldatel.Size = New System.Drawing.Size(88, 25)
        Me.Celldatel.StylePriority.UseFont = False
        Me.Celldatel.StylePriority.UseTextAlignment = False
        Me.Celldatel.Text = "Date :  "
        Me.Celldatel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDate
        '
        Me.cellDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellDate.Location = New System.Drawing.Point(450, 0)
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDate.Size = New System.Drawing.Size(240, 25)
        Me.cellDate.StylePriority.UseFont = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellServed, Me.CellServedVal, Me.CellCasName, Me.CellCasNameVal})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(690, 25)
        '
        'CellServed
        '
        Me.CellServed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellServed.Location = New System.Drawing.Point(0, 0)
        Me.CellServed.Name = "CellServed"
        Me.CellServed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellServed.Size = New System.Drawing.Size(117, 25)
        Me.CellServed.StylePriority.UseFont = False
        Me.CellServed.StylePriority.UseTextAlignment = False
        Me.CellServed.Text = "Served By :  "
        Me.CellServed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellServedVal
        '
        Me.CellServedVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellServedVal.Location = New System.Drawing.Point(117, 0)
        Me.CellServedVal.Name = "CellServedVal"
        Me.CellServedVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellServedVal.Size = New System.Drawing.Size(245, 25)
        Me.CellServedVal.StylePriority.UseFont = False
        Me.CellServedVal.StylePriority.UseTextAlignment = False
        Me.CellServedVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellCasName
        '
        Me.CellCasName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellCasName.Location = New System.Drawing.Point(362, 0)
        Me.CellCasName.Name = "CellCasName"
        Me.CellCasName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCasName.Size = New System.Drawing.Size(88, 25)
        Me.CellCasName.StylePriority.UseFont = False
        Me.CellCasName.StylePriority.UseTextAlignment = False
        Me.CellCasName.Text = "Cashier :  "
        Me.CellCasName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellCasNameVal
        '
        Me.CellCasNameVal.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellCasNameVal.Location = New System.Drawing.Point(450, 0)
        Me.CellCasNameVal.Name = "CellCasNameVal"
        Me.CellCasNameVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCasNameVal.Size = New System.Drawing.Size(240, 25)
        Me.CellCasNameVal.StylePriority.UseFont = False
        Me.CellCasNameVal.StylePriority.UseTextAlignment = False
        Me.CellCasNameVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellCashName, Me.CellNameVal, Me.CellEmpty, Me.CellEmmty1})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(690, 25)
        '
        'CellCashName
        '
        Me.CellCashName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellCashName.Location = New System.Drawing.Point(0, 0)
        Me.CellCashName.Name = "CellCashName"
        Me.CellCashName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellCashName.Size = New System.Drawing.Size(117, 25)
        Me.CellCashName.StylePriority.UseFont = False
        Me.CellCashName.StylePriority.UseTextAlignment = False
        Me.CellCashName.Text = "Customer Name  :"
        Me.CellCashName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellNameVal
        '
        Me.CellNameVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellNameVal.Location = New System.Drawing.Point(117, 0)
        Me.CellNameVal.Name = "CellNameVal"
        Me.CellNameVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellNameVal.Size = New System.Drawing.Size(245, 25)
        Me.CellNameVal.StylePriority.UseFont = False
        Me.CellNameVal.StylePriority.UseTextAlignment = False
        Me.CellNameVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellEmpty
        '
        Me.CellEmpty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellEmpty.Location = New System.Drawing.Point(362, 0)
        Me.CellEmpty.Name = "CellEmpty"
        Me.CellEmpty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellEmpty.Size = New System.Drawing.Size(88, 25)
        Me.CellEmpty.StylePriority.UseFont = False
        Me.CellEmpty.StylePriority.UseTextAlignment = False
        Me.CellEmpty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellEmmty1
        '
        Me.CellEmmty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellEmmty1.Location = New System.Drawing.Point(450, 0)
        Me.CellEmmty1.Name = "CellEmmty1"
        Me.CellEmmty1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellEmmty1.Size = New System.Drawing.Size(240, 25)
        Me.CellEmmty1.StylePriority.UseFont = False
        Me.CellEmmty1.StylePriority.UseTextAlignment = False
        Me.CellEmmty1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellcustID, Me.CellcustIDVal, Me.CellContact, Me.CellContactVal})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(690, 25)
        '
        'CellcustID
        '
        Me.CellcustID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellcustID.Location = New System.Drawing.Point(0, 0)
        Me.CellcustID.Name = "CellcustID"
        Me.CellcustID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellcustID.Size = New System.Drawing.Size(117, 25)
        Me.CellcustID.StylePriority.UseFont = False
        Me.CellcustID.StylePriority.UseTextAlignment = False
        Me.CellcustID.Text = "Customer ID : "
        Me.CellcustID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellcustIDVal
        '
        Me.CellcustIDVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellcustIDVal.Location = New System.Drawing.Point(117, 0)
        Me.CellcustIDVal.Name = "CellcustIDVal"
        Me.CellcustIDVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellcustIDVal.Size = New System.Drawing.Size(245, 25)
        Me.CellcustIDVal.StylePriority.UseFont = False
        Me.CellcustIDVal.StylePriority.UseTextAlignment = False
        Me.CellcustIDVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellContact
        '
        Me.CellContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellContact.Location = New System.Drawing.Point(362, 0)
        Me.CellContact.Name = "CellContact"
        Me.CellContact.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellContact.Size = New System.Drawing.Size(88, 25)
        Me.CellContact.StylePriority.UseFont = False
        Me.CellContact.StylePriority.UseTextAlignment = False
        Me.CellContact.Text = "Contact No  :  "
        Me.CellContact.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellContactVal
        '
        Me.CellContactVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellContactVal.Location = New System.Drawing.Point(450, 0)
        Me.CellContactVal.Name = "CellContactVal"
        Me.CellContactVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellContactVal.Size = New System.Drawing.Size(240, 25)
        Me.CellContactVal.StylePriority.UseFont = False
        Me.CellContactVal.StylePriority.UseTextAlignment = False
        Me.CellContactVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 83)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.Size = New System.Drawing.Size(690, 23)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.LblTin, Me.LblTinVal, Me.LblPMC})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(690, 23)
        '
        'LblTin
        '
        Me.LblTin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTin.Location = New System.Drawing.Point(0, 0)
        Me.LblTin.Name = "LblTin"
        Me.LblTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblTin.Size = New System.Drawing.Size(117, 23)
        Me.LblTin.StylePriority.UseFont = False
        Me.LblTin.StylePriority.UseTextAlignment = False
        Me.LblTin.Text = "GST IN     : "
        Me.LblTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'LblTinVal
        '
        Me.LblTinVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTinVal.Location = New System.Drawing.Point(117, 0)
        Me.LblTinVal.Name = "LblTinVal"
        Me.LblTinVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblTinVal.Size = New System.Drawing.Size(167, 23)
        Me.LblTinVal.StylePriority.UseFont = False
        Me.LblTinVal.StylePriority.UseTextAlignment = False
        Me.LblTinVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'LblPMC
        '
        Me.LblPMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPMC.Location = New System.Drawing.Point(284, 0)
        Me.LblPMC.Name = "LblPMC"
        Me.LblPMC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblPMC.Size = New System.Drawing.Size(406, 23)
        Me.LblPMC.StylePriority.UseFont = False
        Me.LblPMC.StylePriority.UseTextAlignment = False
        Me.LblPMC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'LblBillName
        '
        Me.LblBillName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBillName.Location = New System.Drawing.Point(0, 60)
        Me.LblBillName.Name = "LblBillName"
        Me.LblBillName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblBillName.Size = New System.Drawing.Size(690, 23)
        Me.LblBillName.StylePriority.UseFont = False
        Me.LblBillName.StylePriority.UseTextAlignment = False
        Me.LblBillName.Text = "Retail Tax Invoice"
        Me.LblBillName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'LblAddress2
        '
        Me.LblAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAddress2.Location = New System.Drawing.Point(0, 40)
        Me.LblAddress2.Multiline = True
        Me.LblAddress2.Name = "LblAddress2"
        Me.LblAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblAddress2.Size = New System.Drawing.Size(690, 20)
        Me.LblAddress2.StylePriority.UseFont = False
        Me.LblAddress2.StylePriority.UseTextAlignment = False
        Me.LblAddress2.Text = "Email: customercare@store.example"
        Me.LblAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreBrandName
        '
        Me.lblStoreBrandName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrandName.Location = New System.Drawing.Point(0, 2)
        Me.lblStoreBrandName.Name = "lblStoreBrandName"
        Me.lblStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrandName.Size = New System.Drawing.Size(690, 17)
        Me.lblStoreBrandName.StylePriority.UseFont = False
        Me.lblStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'LblAddress1
        '
        Me.LblAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAddress1.Location = New System.Drawing.Point(0, 20)
        Me.LblAddress1.Name = "LblAddress1"
        Me.LblAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblAddress1.Size = New System.Drawing.Size(690, 20)
        Me.LblAddress1.StylePriority.UseFont = False
        Me.LblAddress1.StylePriority.UseTextAlignment = False
        Me.LblAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.LblTerms})
        Me.BottomMargin.Height = 350
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(300, 325)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(100, 17)
        '
        'LblTerms
        '
        Me.LblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LblTerms.BorderWidth = 0
        Me.LblTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerms.Location = New System.Drawing.Point(0, 3)
        Me.LblTerms.Name = "LblTerms"
        Me.LblTerms.SerializableRtfString = resources.GetString("LblTerms.SerializableRtfString")
        Me.LblTerms.Size = New System.Drawing.Size(690, 316)
        Me.LblTerms.StylePriority.UseBorders = False
        Me.LblTerms.StylePriority.UseBorderWidth = False
        Me.LblTerms.StylePriority.UseFont = False
        '
        'Jalribex4Retail
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.GroupFooter1, Me.ReportHeader, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(1, 0, 100, 350)
        Me.PageHeight = 984
        Me.PageWidth = 693
        Me.PaperKind = System.Drawing.Printing.PaperKind.B5
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellUPC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellSGST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents TableDes As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents TotalVAT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotalSGST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Celltender As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents LblAddress1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreBrandName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellInvoice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Celldatel As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellServed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellServedVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellCasName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellCasNameVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellCashName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellNameVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellEmpty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellEmmty1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellcustID As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellcustIDVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellContact As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellContactVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents LblTin As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents LblTinVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents LblPMC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents LblBillName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblAddress2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents LblChangeDue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents LblLogo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents LblTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Disc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSGST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHSN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellCGST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotCGST As DevExpress.XtraReports.UI.XRTableCell

End Class
End Namespace
