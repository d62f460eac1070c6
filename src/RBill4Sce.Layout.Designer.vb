Partial Class RBill4Sce
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RBill4Sce))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblProductDetail = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellHSNCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBatch = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellExpiry = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.SNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Batch = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCAddCitPin = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblMblNum = New DevExpress.XtraReports.UI.XRLabel
        Me.tblCusTin = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellGST = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCusGSTNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPatientName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDoctorName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblmanualbillno = New DevExpress.XtraReports.UI.XRLabel
        Me.ManualBillDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblmanualdate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellLogo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreAdd = New DevExpress.XtraReports.UI.XRLabel
        Me.cellStrBrName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBillCopy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeading = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPOS = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreGST = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstColon = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBranch = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDLNo = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBreakUp = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTotalAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGross = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellmrptotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celllblto = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalSavings = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellRemarks = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTerms = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellForStore = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblforStore = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblCusTin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(915, 20)
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(915, 20)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProductDetail})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(915, 20)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'tblProductDetail
        '
        Me.tblProductDetail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tblProductDetail.Location = New System.Drawing.Point(0, 0)
        Me.tblProductDetail.Name = "tblProductDetail"
        Me.tblProductDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.tblProductDetail.Size = New System.Drawing.Size(915, 20)
        Me.tblProductDetail.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellProductName, Me.cellHSNCode, Me.cellBatch, Me.cellExpiry, Me.cellQty, Me.cellUnitMRP, Me.cellMRP, Me.cellTaxDesc, Me.cellTax, Me.cellPDisc, Me.cellAmt})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(915, 20)
        '
        'cellSNo
        '
        Me.cellSNo.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(33, 20)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseFont = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellProductName
        '
        Me.cellProductName.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellProductName.Location = New System.Drawing.Point(33, 0)
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(235, 20)
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellHSNCode
        '
        Me.cellHSNCode.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellHSNCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHSNCode.Location = New System.Drawing.Point(268, 0)
        Me.cellHSNCode.Name = "cellHSNCode"
        Me.cellHSNCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHSNCode.Size = New System.Drawing.Size(70, 20)
        Me.cellHSNCode.StylePriority.UseBorders = False
        Me.cellHSNCode.StylePriority.UseFont = False
        Me.cellHSNCode.StylePriority.UseTextAlignment = False
        Me.cellHSNCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBatch
        '
        Me.cellBatch.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellBatch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBatch.Location = New System.Drawing.Point(338, 0)
        Me.cellBatch.Name = "cellBatch"
        Me.cellBatch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBatch.Size = New System.Drawing.Size(85, 20)
        Me.cellBatch.StylePriority.UseBorders = False
        Me.cellBatch.StylePriority.UseFont = False
        Me.cellBatch.StylePriority.UseTextAlignment = False
        Me.cellBatch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellExpiry
        '
        Me.cellExpiry.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellExpiry.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellExpiry.Location = New System.Drawing.Point(423, 0)
        Me.cellExpiry.Name = "cellExpiry"
        Me.cellExpiry.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellExpiry.Size = New System.Drawing.Size(49, 20)
        Me.cellExpiry.StylePriority.UseBorders = False
        Me.cellExpiry.StylePriority.UseFont = False
        Me.cellExpiry.StylePriority.UseTextAlignment = False
        Me.cellExpiry.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(472, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(45, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnitMRP
        '
        Me.cellUnitMRP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellUnitMRP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnitMRP.Location = New System.Drawing.Point(517, 0)
        Me.cellUnitMRP.Name = "cellUnitMRP"
        Me.cellUnitMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitMRP.Size = New System.Drawing.Size(60, 20)
        Me.cellUnitMRP.StylePriority.UseBorders = False
        Me.cellUnitMRP.StylePriority.UseFont = False
        Me.cellUnitMRP.StylePriority.UseTextAlignment = False
        Me.cellUnitMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMRP.Location = New System.Drawing.Point(577, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(54, 20)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxDesc
        '
        Me.cellTaxDesc.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTaxDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxDesc.Location = New System.Drawing.Point(631, 0)
        Me.cellTaxDesc.Name = "cellTaxDesc"
        Me.cellTaxDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxDesc.Size = New System.Drawing.Size(67, 20)
        Me.cellTaxDesc.StylePriority.UseBorders = False
        Me.cellTaxDesc.StylePriority.UseFont = False
        Me.cellTaxDesc.StylePriority.UseTextAlignment = False
        Me.cellTaxDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTax
        '
        Me.cellTax.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTax.Location = New System.Drawing.Point(698, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(54, 20)
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseFont = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPDisc
        '
        Me.cellPDisc.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellPDisc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPDisc.Location = New System.Drawing.Point(752, 0)
        Me.cellPDisc.Name = "cellPDisc"
        Me.cellPDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPDisc.Size = New System.Drawing.Size(67, 20)
        Me.cellPDisc.StylePriority.UseBorders = False
        Me.cellPDisc.StylePriority.UseFont = False
        Me.cellPDisc.StylePriority.UseTextAlignment = False
        Me.cellPDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmt
        '
        Me.cellAmt.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmt.Location = New System.Drawing.Point(819, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(96, 20)
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseFont = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 239
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable11
        '
        Me.XrTable11.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable11.Location = New System.Drawing.Point(0, 210)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable11.Size = New System.Drawing.Size(915, 29)
        Me.XrTable11.StylePriority.UseBorders = False
        Me.XrTable11.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(915, 29)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(915, 29)
        '
        'XrTable12
        '
        Me.XrTable12.BackColor = System.Drawing.Color.LightGray
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable12.Size = New System.Drawing.Size(915, 29)
        Me.XrTable12.StylePriority.UseBackColor = False
        Me.XrTable12.StylePriority.UseBorders = False
        Me.XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SNo, Me.XrTableCell8, Me.XrTableCell9, Me.Batch, Me.XrTableCell6, Me.XrTableCell14, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell19, Me.XrTableCell22, Me.XrTableCell21, Me.XrTableCell11})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(915, 29)
        '
        'SNo
        '
        Me.SNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.SNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNo.Location = New System.Drawing.Point(0, 0)
        Me.SNo.Name = "SNo"
        Me.SNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SNo.Size = New System.Drawing.Size(33, 29)
        Me.SNo.StylePriority.UseBorders = False
        Me.SNo.StylePriority.UseFont = False
        Me.SNo.StylePriority.UseTextAlignment = False
        Me.SNo.Text = "SNo"
        Me.SNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(235, 29)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Product Name"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell9.Location = New System.Drawing.Point(268, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(70, 29)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "HSNCode"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Batch
        '
        Me.Batch.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Batch.CanShrink = True
        Me.Batch.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Batch.Location = New System.Drawing.Point(338, 0)
        Me.Batch.Name = "Batch"
        Me.Batch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Batch.Size = New System.Drawing.Size(85, 29)
        Me.Batch.StylePriority.UseBorders = False
        Me.Batch.StylePriority.UseFont = False
        Me.Batch.StylePriority.UseTextAlignment = False
        Me.Batch.Text = "Batch"
        Me.Batch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Location = New System.Drawing.Point(423, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(49, 29)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Expiry"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell14.Location = New System.Drawing.Point(472, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(45, 29)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Qty"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Location = New System.Drawing.Point(517, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(60, 29)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "UnitMRP"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(577, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(54, 29)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "MRP"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell19.Location = New System.Drawing.Point(631, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(67, 29)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "TaxDesc"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell22.Location = New System.Drawing.Point(698, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(54, 29)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Tax"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell21.Location = New System.Drawing.Point(752, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(67, 29)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Disc."
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Location = New System.Drawing.Point(819, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(96, 29)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Amount "
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 102)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(915, 108)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell5})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(915, 108)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCAddCitPin, Me.lblCusAdd3, Me.XrLabel25, Me.XrLabel24, Me.lblCustomerAdd2, Me.lblAddress1, Me.lblCustomerName, Me.XrLabel4, Me.XrLabel3})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(508, 108)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'lblCAddCitPin
        '
        Me.lblCAddCitPin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCAddCitPin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCAddCitPin.Location = New System.Drawing.Point(9, 80)
        Me.lblCAddCitPin.Name = "lblCAddCitPin"
        Me.lblCAddCitPin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCAddCitPin.Size = New System.Drawing.Size(482, 15)
        Me.lblCAddCitPin.StylePriority.UseBorders = False
        Me.lblCAddCitPin.StylePriority.UseFont = False
        Me.lblCAddCitPin.StylePriority.UseTextAlignment = False
        Me.lblCAddCitPin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAdd3
        '
        Me.lblCusAdd3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAdd3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusAdd3.Location = New System.Drawing.Point(9, 64)
        Me.lblCusAdd3.Name = "lblCusAdd3"
        Me.lblCusAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd3.Size = New System.Drawing.Size(482, 15)
        Me.lblCusAdd3.StylePriority.UseBorders = False
        Me.lblCusAdd3.StylePriority.UseFont = False
        Me.lblCusAdd3.StylePriority.UseTextAlignment = False
        Me.lblCusAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel25.Location = New System.Drawing.Point(133, 18)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(8, 15)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = ":"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel24.Location = New System.Drawing.Point(133, 3)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(8, 14)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = ":"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCustomerAdd2
        '
        Me.lblCustomerAdd2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerAdd2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerAdd2.Location = New System.Drawing.Point(9, 48)
        Me.lblCustomerAdd2.Name = "lblCustomerAdd2"
        Me.lblCustomerAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerAdd2.Size = New System.Drawing.Size(482, 15)
        Me.lblCustomerAdd2.StylePriority.UseBorders = False
        Me.lblCustomerAdd2.StylePriority.UseFont = False
        Me.lblCustomerAdd2.StylePriority.UseTextAlignment = False
        Me.lblCustomerAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAddress1
        '
        Me.lblAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress1.Location = New System.Drawing.Point(9, 33)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress1.Size = New System.Drawing.Size(482, 15)
        Me.lblAddress1.StylePriority.UseBorders = False
        Me.lblAddress1.StylePriority.UseFont = False
        Me.lblAddress1.StylePriority.UseTextAlignment = False
        Me.lblAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerName.Location = New System.Drawing.Point(141, 3)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerName.Size = New System.Drawing.Size(293, 14)
        Me.lblCustomerName.StylePriority.UseBorders = False
        Me.lblCustomerName.StylePriority.UseFont = False
        Me.lblCustomerName.StylePriority.UseTextAlignment = False
        Me.lblCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(8, 18)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(75, 15)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Address"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(8, 3)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(125, 14)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "CustomerName"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMblNum, Me.tblCusTin, Me.XrLabel26, Me.XrLabel5, Me.cellPatientName, Me.XrLabel10, Me.XrLabel1, Me.XrLabel34, Me.XrLabel33, Me.XrLabel6, Me.lblDate, Me.XrLabel9, Me.lblInvoiceNo, Me.XrLabel28, Me.cellDoctorName, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel16, Me.lblmanualbillno, Me.ManualBillDate, Me.lblmanualdate})
        Me.XrTableCell5.Location = New System.Drawing.Point(508, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(407, 108)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'lblMblNum
        '
        Me.lblMblNum.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMblNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMblNum.Location = New System.Drawing.Point(106, 72)
        Me.lblMblNum.Multiline = True
        Me.lblMblNum.Name = "lblMblNum"
        Me.lblMblNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMblNum.Size = New System.Drawing.Size(286, 15)
        Me.lblMblNum.StylePriority.UseBorders = False
        Me.lblMblNum.StylePriority.UseFont = False
        Me.lblMblNum.StylePriority.UseTextAlignment = False
        Me.lblMblNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tblCusTin
        '
        Me.tblCusTin.Location = New System.Drawing.Point(2, 88)
        Me.tblCusTin.Name = "tblCusTin"
        Me.tblCusTin.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblCusTin.Size = New System.Drawing.Size(323, 17)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellGST, Me.cellCusGSTNumber})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(323, 17)
        '
        'cellGST
        '
        Me.cellGST.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellGST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGST.Location = New System.Drawing.Point(0, 0)
        Me.cellGST.Name = "cellGST"
        Me.cellGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGST.Size = New System.Drawing.Size(95, 17)
        Me.cellGST.StylePriority.UseBorders = False
        Me.cellGST.StylePriority.UseFont = False
        Me.cellGST.StylePriority.UseTextAlignment = False
        Me.cellGST.Text = "GST Number"
        Me.cellGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCusGSTNumber
        '
        Me.cellCusGSTNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCusGSTNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCusGSTNumber.Location = New System.Drawing.Point(95, 0)
        Me.cellCusGSTNumber.Name = "cellCusGSTNumber"
        Me.cellCusGSTNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusGSTNumber.Size = New System.Drawing.Size(228, 17)
        Me.cellCusGSTNumber.StylePriority.UseBorders = False
        Me.cellCusGSTNumber.StylePriority.UseFont = False
        Me.cellCusGSTNumber.StylePriority.UseTextAlignment = False
        Me.cellCusGSTNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel26.Location = New System.Drawing.Point(98, 73)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(8, 15)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = ":"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(1, 72)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(91, 15)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Mobile/LandLine"
        '
        'cellPatientName
        '
        Me.cellPatientName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellPatientName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPatientName.Location = New System.Drawing.Point(106, 55)
        Me.cellPatientName.Name = "cellPatientName"
        Me.cellPatientName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPatientName.Size = New System.Drawing.Size(245, 17)
        Me.cellPatientName.StylePriority.UseBorders = False
        Me.cellPatientName.StylePriority.UseFont = False
        Me.cellPatientName.StylePriority.UseTextAlignment = False
        Me.cellPatientName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel10.Location = New System.Drawing.Point(98, 55)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = ":"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(0, 55)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(94, 17)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Patient Name"
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel34.Location = New System.Drawing.Point(307, 21)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.Size = New System.Drawing.Size(10, 15)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = ":"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel34.Visible = False
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel33.Location = New System.Drawing.Point(307, 4)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.Size = New System.Drawing.Size(10, 15)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = ":"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel33.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(2, 4)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(65, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Invoice No  "
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(105, 21)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(76, 17)
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(2, 21)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(75, 17)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Invoice Date        "
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.Location = New System.Drawing.Point(105, 4)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(76, 15)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.Location = New System.Drawing.Point(2, 38)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(94, 17)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.Text = "Doctor Name"
        '
        'cellDoctorName
        '
        Me.cellDoctorName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDoctorName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDoctorName.Location = New System.Drawing.Point(105, 38)
        Me.cellDoctorName.Name = "cellDoctorName"
        Me.cellDoctorName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDoctorName.Size = New System.Drawing.Size(246, 17)
        Me.cellDoctorName.StylePriority.UseBorders = False
        Me.cellDoctorName.StylePriority.UseFont = False
        Me.cellDoctorName.StylePriority.UseTextAlignment = False
        Me.cellDoctorName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel29.Location = New System.Drawing.Point(97, 21)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = ":"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel30.Location = New System.Drawing.Point(97, 4)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = ":"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel31.Location = New System.Drawing.Point(97, 38)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = ":"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.Location = New System.Drawing.Point(226, 4)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(77, 15)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "/ M. Bill No "
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.Visible = False
        '
        'lblmanualbillno
        '
        Me.lblmanualbillno.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblmanualbillno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmanualbillno.Location = New System.Drawing.Point(317, 4)
        Me.lblmanualbillno.Name = "lblmanualbillno"
        Me.lblmanualbillno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblmanualbillno.Size = New System.Drawing.Size(80, 15)
        Me.lblmanualbillno.StylePriority.UseBorders = False
        Me.lblmanualbillno.StylePriority.UseFont = False
        Me.lblmanualbillno.StylePriority.UseTextAlignment = False
        Me.lblmanualbillno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblmanualbillno.Visible = False
        '
        'ManualBillDate
        '
        Me.ManualBillDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ManualBillDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualBillDate.Location = New System.Drawing.Point(226, 21)
        Me.ManualBillDate.Name = "ManualBillDate"
        Me.ManualBillDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ManualBillDate.Size = New System.Drawing.Size(77, 15)
        Me.ManualBillDate.StylePriority.UseBorders = False
        Me.ManualBillDate.StylePriority.UseFont = False
        Me.ManualBillDate.StylePriority.UseTextAlignment = False
        Me.ManualBillDate.Text = "/ M. Bill Date"
        Me.ManualBillDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.ManualBillDate.Visible = False
        '
        'lblmanualdate
        '
        Me.lblmanualdate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblmanualdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmanualdate.Location = New System.Drawing.Point(317, 21)
        Me.lblmanualdate.Name = "lblmanualdate"
        Me.lblmanualdate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblmanualdate.Size = New System.Drawing.Size(80, 17)
        Me.lblmanualdate.StylePriority.UseBorders = False
        Me.lblmanualdate.StylePriority.UseFont = False
        Me.lblmanualdate.StylePriority.UseTextAlignment = False
        Me.lblmanualdate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblmanualdate.Visible = False
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(915, 102)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellLogo, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(915, 102)
        '
        'CellLogo
        '
        Me.CellLogo.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellStoreBrand, Me.lblStoreAdd, Me.cellStrBrName})
        Me.CellLogo.Location = New System.Drawing.Point(0, 0)
        Me.CellLogo.Name = "CellLogo"
        Me.CellLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellLogo.Size = New System.Drawing.Size(374, 102)
        Me.CellLogo.StylePriority.UseBorders = False
        '
        'CellStoreBrand
        '
        Me.CellStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreBrand.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreBrand.Location = New System.Drawing.Point(8, 2)
        Me.CellStoreBrand.Name = "CellStoreBrand"
        Me.CellStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreBrand.Size = New System.Drawing.Size(300, 25)
        Me.CellStoreBrand.StylePriority.UseBorders = False
        Me.CellStoreBrand.StylePriority.UseFont = False
        Me.CellStoreBrand.StylePriority.UseTextAlignment = False
        Me.CellStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblStoreAdd
        '
        Me.lblStoreAdd.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAdd.Location = New System.Drawing.Point(8, 49)
        Me.lblStoreAdd.Multiline = True
        Me.lblStoreAdd.Name = "lblStoreAdd"
        Me.lblStoreAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAdd.Size = New System.Drawing.Size(358, 51)
        Me.lblStoreAdd.StylePriority.UseBorders = False
        Me.lblStoreAdd.StylePriority.UseFont = False
        Me.lblStoreAdd.StylePriority.UseTextAlignment = False
        Me.lblStoreAdd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellStrBrName
        '
        Me.cellStrBrName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStrBrName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStrBrName.Location = New System.Drawing.Point(8, 27)
        Me.cellStrBrName.Name = "cellStrBrName"
        Me.cellStrBrName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStrBrName.Size = New System.Drawing.Size(308, 21)
        Me.cellStrBrName.StylePriority.UseBorders = False
        Me.cellStrBrName.StylePriority.UseFont = False
        Me.cellStrBrName.StylePriority.UseTextAlignment = False
        Me.cellStrBrName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBillCopy, Me.lblHeading})
        Me.XrTableCell2.Location = New System.Drawing.Point(374, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(210, 102)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellBillCopy
        '
        Me.cellBillCopy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellBillCopy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBillCopy.Location = New System.Drawing.Point(10, 61)
        Me.cellBillCopy.Name = "cellBillCopy"
        Me.cellBillCopy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBillCopy.Size = New System.Drawing.Size(191, 17)
        Me.cellBillCopy.StylePriority.UseBorders = False
        Me.cellBillCopy.StylePriority.UseFont = False
        Me.cellBillCopy.StylePriority.UseTextAlignment = False
        Me.cellBillCopy.Text = "DUPLICATE"
        Me.cellBillCopy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cellBillCopy.Visible = False
        '
        'lblHeading
        '
        Me.lblHeading.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblHeading.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.Location = New System.Drawing.Point(1, 18)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeading.Size = New System.Drawing.Size(208, 42)
        Me.lblHeading.StylePriority.UseBorders = False
        Me.lblHeading.StylePriority.UseFont = False
        Me.lblHeading.StylePriority.UseTextAlignment = False
        Me.lblHeading.Text = "SALE INVOICE"
        Me.lblHeading.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPOS, Me.XrLabel17, Me.XrLabel15, Me.lblStoreGST, Me.XrLabel13, Me.XrLabel7, Me.XrLabel21, Me.lblCstColon, Me.lblCstTitle, Me.lblBranch, Me.XrLabel2, Me.lblTax, Me.lblDLNo})
        Me.XrTableCell3.Location = New System.Drawing.Point(584, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(331, 102)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'lblPOS
        '
        Me.lblPOS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOS.Location = New System.Drawing.Point(102, 80)
        Me.lblPOS.Name = "lblPOS"
        Me.lblPOS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOS.Size = New System.Drawing.Size(224, 17)
        Me.lblPOS.StylePriority.UseBorders = False
        Me.lblPOS.StylePriority.UseFont = False
        Me.lblPOS.StylePriority.UseTextAlignment = False
        Me.lblPOS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel17.Location = New System.Drawing.Point(92, 78)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = ":"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(1, 78)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(88, 17)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Place Of Supply"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreGST
        '
        Me.lblStoreGST.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreGST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreGST.Location = New System.Drawing.Point(103, 61)
        Me.lblStoreGST.Name = "lblStoreGST"
        Me.lblStoreGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreGST.Size = New System.Drawing.Size(221, 17)
        Me.lblStoreGST.StylePriority.UseBorders = False
        Me.lblStoreGST.StylePriority.UseFont = False
        Me.lblStoreGST.StylePriority.UseTextAlignment = False
        Me.lblStoreGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel13.Location = New System.Drawing.Point(92, 61)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = ":"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(46, 61)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(44, 17)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "GSTIN"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel21.Location = New System.Drawing.Point(91, 43)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = ":"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCstColon
        '
        Me.lblCstColon.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstColon.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCstColon.Location = New System.Drawing.Point(91, 27)
        Me.lblCstColon.Name = "lblCstColon"
        Me.lblCstColon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstColon.Size = New System.Drawing.Size(8, 16)
        Me.lblCstColon.StylePriority.UseBorders = False
        Me.lblCstColon.StylePriority.UseFont = False
        Me.lblCstColon.StylePriority.UseTextAlignment = False
        Me.lblCstColon.Text = ":"
        Me.lblCstColon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCstTitle
        '
        Me.lblCstTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCstTitle.Location = New System.Drawing.Point(44, 27)
        Me.lblCstTitle.Name = "lblCstTitle"
        Me.lblCstTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstTitle.Size = New System.Drawing.Size(44, 17)
        Me.lblCstTitle.StylePriority.UseBorders = False
        Me.lblCstTitle.StylePriority.UseFont = False
        Me.lblCstTitle.StylePriority.UseTextAlignment = False
        Me.lblCstTitle.Text = "DL No "
        Me.lblCstTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBranch
        '
        Me.lblBranch.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBranch.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblBranch.Location = New System.Drawing.Point(102, 44)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBranch.Size = New System.Drawing.Size(221, 17)
        Me.lblBranch.StylePriority.UseBorders = False
        Me.lblBranch.StylePriority.UseFont = False
        Me.lblBranch.StylePriority.UseTextAlignment = False
        Me.lblBranch.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(45, 44)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(44, 17)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Branch "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTax
        '
        Me.lblTax.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.Location = New System.Drawing.Point(45, 11)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTax.Size = New System.Drawing.Size(276, 16)
        Me.lblTax.StylePriority.UseBorders = False
        Me.lblTax.StylePriority.UseFont = False
        Me.lblTax.StylePriority.UseTextAlignment = False
        Me.lblTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblTax.Visible = False
        '
        'lblDLNo
        '
        Me.lblDLNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDLNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDLNo.Location = New System.Drawing.Point(103, 27)
        Me.lblDLNo.Name = "lblDLNo"
        Me.lblDLNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDLNo.Size = New System.Drawing.Size(221, 17)
        Me.lblDLNo.StylePriority.UseBorders = False
        Me.lblDLNo.StylePriority.UseFont = False
        Me.lblDLNo.StylePriority.UseTextAlignment = False
        Me.lblDLNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable10, Me.XrTable7})
        Me.ReportFooter.Height = 205
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable5.Size = New System.Drawing.Size(915, 67)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(915, 67)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(915, 67)
        '
        'XrTable6
        '
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow10, Me.XrTableRow11})
        Me.XrTable6.Size = New System.Drawing.Size(915, 65)
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.cellTotalAmt})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(915, 21)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.lblBreakUp})
        Me.XrTableCell18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(819, 21)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.BorderWidth = 1
        Me.XrLabel8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(639, 2)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(57, 17)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Total"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblBreakUp
        '
        Me.lblBreakUp.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblBreakUp.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBreakUp.Location = New System.Drawing.Point(0, 0)
        Me.lblBreakUp.Name = "lblBreakUp"
        Me.lblBreakUp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBreakUp.Size = New System.Drawing.Size(633, 21)
        Me.lblBreakUp.StylePriority.UseBorders = False
        Me.lblBreakUp.StylePriority.UseFont = False
        Me.lblBreakUp.StylePriority.UseTextAlignment = False
        Me.lblBreakUp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotalAmt
        '
        Me.cellTotalAmt.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTotalAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmt.Location = New System.Drawing.Point(819, 0)
        Me.cellTotalAmt.Name = "cellTotalAmt"
        Me.cellTotalAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmt.Size = New System.Drawing.Size(96, 21)
        Me.cellTotalAmt.StylePriority.UseBorders = False
        Me.cellTotalAmt.StylePriority.UseFont = False
        Me.cellTotalAmt.StylePriority.UseTextAlignment = False
        Me.cellTotalAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26, Me.cellROD})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(915, 21)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(38, 21)
        Me.XrTableCell25.StylePriority.UseBorders = False
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9, Me.XrLabel12})
        Me.XrTableCell26.Location = New System.Drawing.Point(38, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(781, 21)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21})
        Me.XrTable9.Size = New System.Drawing.Size(558, 23)
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.cellGross, Me.XrTableCell27, Me.cellmrptotal})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(558, 23)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell28.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(309, 23)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseFont = False
        '
        'cellGross
        '
        Me.cellGross.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellGross.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellGross.Location = New System.Drawing.Point(309, 0)
        Me.cellGross.Name = "cellGross"
        Me.cellGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGross.Size = New System.Drawing.Size(75, 23)
        Me.cellGross.StylePriority.UseBorders = False
        Me.cellGross.StylePriority.UseFont = False
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Location = New System.Drawing.Point(384, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(91, 23)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Net Amount :"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellmrptotal
        '
        Me.cellmrptotal.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellmrptotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cellmrptotal.Location = New System.Drawing.Point(475, 0)
        Me.cellmrptotal.Name = "cellmrptotal"
        Me.cellmrptotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellmrptotal.Size = New System.Drawing.Size(83, 23)
        Me.cellmrptotal.StylePriority.UseBorders = False
        Me.cellmrptotal.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Location = New System.Drawing.Point(558, 2)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(100, 17)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "ROD"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellROD
        '
        Me.cellROD.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellROD.Location = New System.Drawing.Point(819, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(96, 21)
        Me.cellROD.StylePriority.UseBorders = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell30, Me.cellTotal})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(915, 23)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(38, 23)
        Me.XrTableCell29.StylePriority.UseBorders = False
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.XrTableCell30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Location = New System.Drawing.Point(38, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(781, 23)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(6, 2)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable3.Size = New System.Drawing.Size(653, 15)
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.celllblto, Me.cellTotalSavings, Me.XrTableCell24})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(653, 15)
        Me.XrTableRow17.StylePriority.UseBorders = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(61, 15)
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.Text = "E&O.E"
        '
        'celllblto
        '
        Me.celllblto.BorderWidth = 0
        Me.celllblto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celllblto.Location = New System.Drawing.Point(61, 0)
        Me.celllblto.Name = "celllblto"
        Me.celllblto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celllblto.Size = New System.Drawing.Size(217, 15)
        Me.celllblto.StylePriority.UseBorderWidth = False
        Me.celllblto.StylePriority.UseFont = False
        '
        'cellTotalSavings
        '
        Me.cellTotalSavings.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalSavings.Location = New System.Drawing.Point(278, 0)
        Me.cellTotalSavings.Name = "cellTotalSavings"
        Me.cellTotalSavings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalSavings.Size = New System.Drawing.Size(316, 15)
        Me.cellTotalSavings.StylePriority.UseFont = False
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Location = New System.Drawing.Point(594, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(59, 15)
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "TOTAL"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotal
        '
        Me.cellTotal.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotal.Location = New System.Drawing.Point(819, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(96, 23)
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseFont = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable10
        '
        Me.XrTable10.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable10.Location = New System.Drawing.Point(0, 67)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow9, Me.XrTableRow20})
        Me.XrTable10.Size = New System.Drawing.Size(915, 88)
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(915, 20)
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAmtInWords, Me.XrLabel19})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(915, 20)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell23"
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtInWords.Location = New System.Drawing.Point(142, 0)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(458, 17)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel19.Location = New System.Drawing.Point(8, 0)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(125, 17)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Amount In Words :"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRemarks})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(915, 19)
        '
        'cellRemarks
        '
        Me.cellRemarks.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPDetails})
        Me.cellRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRemarks.Location = New System.Drawing.Point(0, 0)
        Me.cellRemarks.Name = "cellRemarks"
        Me.cellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRemarks.Size = New System.Drawing.Size(915, 19)
        '
        'lblPDetails
        '
        Me.lblPDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPDetails.Location = New System.Drawing.Point(8, 0)
        Me.lblPDetails.Multiline = True
        Me.lblPDetails.Name = "lblPDetails"
        Me.lblPDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDetails.Size = New System.Drawing.Size(783, 16)
        Me.lblPDetails.StylePriority.UseBorders = False
        Me.lblPDetails.StylePriority.UseTextAlignment = False
        Me.lblPDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTerms})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(915, 49)
        '
        'cellTerms
        '
        Me.cellTerms.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTerms.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTerms})
        Me.cellTerms.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellTerms.Location = New System.Drawing.Point(0, 0)
        Me.cellTerms.Multiline = True
        Me.cellTerms.Name = "cellTerms"
        Me.cellTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTerms.Size = New System.Drawing.Size(915, 49)
        Me.cellTerms.StylePriority.UseBorders = False
        Me.cellTerms.StylePriority.UseFont = False
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblTerms.Location = New System.Drawing.Point(8, 5)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(783, 36)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Location = New System.Drawing.Point(0, 155)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.Size = New System.Drawing.Size(915, 50)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell36})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(915, 50)
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell36.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.XrTableCell36.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(915, 50)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.Text = "XrTableCell36"
        '
        'XrTable8
        '
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable8.Location = New System.Drawing.Point(0, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15})
        Me.XrTable8.Size = New System.Drawing.Size(915, 56)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.cellForStore})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(915, 56)
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell34.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Multiline = True
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(382, 56)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseFont = False
        '
        'cellForStore
        '
        Me.cellForStore.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellForStore.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.lblforStore})
        Me.cellForStore.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellForStore.Location = New System.Drawing.Point(382, 0)
        Me.cellForStore.Multiline = True
        Me.cellForStore.Name = "cellForStore"
        Me.cellForStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellForStore.Size = New System.Drawing.Size(533, 56)
        Me.cellForStore.StylePriority.UseBorders = False
        Me.cellForStore.StylePriority.UseFont = False
        Me.cellForStore.StylePriority.UseTextAlignment = False
        Me.cellForStore.Text = vbCrLf
        Me.cellForStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(255, 32)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(275, 17)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Authorized Signature"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblforStore
        '
        Me.lblforStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblforStore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblforStore.Location = New System.Drawing.Point(174, 2)
        Me.lblforStore.Name = "lblforStore"
        Me.lblforStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblforStore.Size = New System.Drawing.Size(356, 17)
        Me.lblforStore.StylePriority.UseBorders = False
        Me.lblforStore.StylePriority.UseFont = False
        Me.lblforStore.StylePriority.UseTextAlignment = False
        Me.lblforStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RBill4Sce
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(5, 5, 10, 0)
        Me.PageHeight = 685
        Me.PageWidth = 925
        Me.PaperKind = System.Drawing.Printing.PaperKind.A5Extra
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblCusTin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
