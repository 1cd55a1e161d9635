Partial Class AffinityBill4WS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AffinityBill4WS))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSno = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellItemCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGoods = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSize = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPrice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDiscPer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDisc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellVatDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celltotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTaxText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDocTh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellBuyerOrderNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellLRDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellDespatchDocNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellDespatchThro = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDestinations = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellTermsOfDeliver = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStoreDetails = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lblcst = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCustomerDetails = New DevExpress.XtraReports.UI.XRTableCell()
        Me.LblTIN = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBuyAdd = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblStoreName = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblBuyer = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TableDes = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellStorenameEnd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDueDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellAmtWords = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellRemarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalwitoTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellDiscountAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalVat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellRoundOff = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotalBill = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Celllbltotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGqty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Celllbltotal12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGDisc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGVATDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 18
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable5.Size = New System.Drawing.Size(800, 18)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSno, Me.CellItemCode, Me.cellGoods, Me.CellSize, Me.cellQuantity, Me.cellMRP, Me.cellPrice, Me.CellDiscPer, Me.cellDisc, Me.CellVatDesc, Me.cellTax, Me.celltotal})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(800, 18)
        Me.XrTableRow12.StylePriority.UseBorders = False
        '
        'cellSno
        '
        Me.cellSno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSno.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSno.Location = New System.Drawing.Point(0, 0)
        Me.cellSno.Name = "cellSno"
        Me.cellSno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSno.Size = New System.Drawing.Size(35, 18)
        Me.cellSno.StylePriority.UseBorders = False
        Me.cellSno.StylePriority.UseFont = False
        Me.cellSno.StylePriority.UseTextAlignment = False
        Me.cellSno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellItemCode
        '
        Me.CellItemCode.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellItemCode.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CellItemCode.Location = New System.Drawing.Point(35, 0)
        Me.CellItemCode.Name = "CellItemCode"
        Me.CellItemCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellItemCode.Size = New System.Drawing.Size(62, 18)
        Me.CellItemCode.StylePriority.UseBorders = False
        Me.CellItemCode.StylePriority.UseFont = False
        Me.CellItemCode.StylePriority.UseTextAlignment = False
        Me.CellItemCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGoods
        '
        Me.cellGoods.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGoods.Location = New System.Drawing.Point(97, 0)
        Me.cellGoods.Name = "cellGoods"
        Me.cellGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGoods.Size = New System.Drawing.Size(190, 18)
        Me.cellGoods.StylePriority.UseBorders = False
        Me.cellGoods.StylePriority.UseTextAlignment = False
        Me.cellGoods.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellSize
        '
        Me.CellSize.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellSize.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellSize.Location = New System.Drawing.Point(287, 0)
        Me.CellSize.Multiline = True
        Me.CellSize.Name = "CellSize"
        Me.CellSize.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSize.Size = New System.Drawing.Size(42, 18)
        Me.CellSize.StylePriority.UseBorders = False
        Me.CellSize.StylePriority.UseFont = False
        Me.CellSize.StylePriority.UseTextAlignment = False
        Me.CellSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQuantity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellQuantity.Location = New System.Drawing.Point(329, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(44, 18)
        Me.cellQuantity.StylePriority.UseBorders = False
        Me.cellQuantity.StylePriority.UseFont = False
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellMRP.Location = New System.Drawing.Point(373, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(54, 18)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellPrice
        '
        Me.cellPrice.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPrice.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPrice.Location = New System.Drawing.Point(427, 0)
        Me.cellPrice.Name = "cellPrice"
        Me.cellPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPrice.Size = New System.Drawing.Size(55, 18)
        Me.cellPrice.StylePriority.UseBorders = False
        Me.cellPrice.StylePriority.UseFont = False
        Me.cellPrice.StylePriority.UseTextAlignment = False
        Me.cellPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellDiscPer
        '
        Me.CellDiscPer.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDiscPer.Location = New System.Drawing.Point(482, 0)
        Me.CellDiscPer.Name = "CellDiscPer"
        Me.CellDiscPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDiscPer.Size = New System.Drawing.Size(44, 18)
        Me.CellDiscPer.StylePriority.UseBorders = False
        Me.CellDiscPer.StylePriority.UseTextAlignment = False
        Me.CellDiscPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellDisc
        '
        Me.cellDisc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDisc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDisc.Location = New System.Drawing.Point(526, 0)
        Me.cellDisc.Name = "cellDisc"
        Me.cellDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisc.Size = New System.Drawing.Size(58, 18)
        Me.cellDisc.StylePriority.UseBorders = False
        Me.cellDisc.StylePriority.UseFont = False
        Me.cellDisc.StylePriority.UseTextAlignment = False
        Me.cellDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellVatDesc
        '
        Me.CellVatDesc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellVatDesc.Location = New System.Drawing.Point(584, 0)
        Me.CellVatDesc.Name = "CellVatDesc"
        Me.CellVatDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellVatDesc.Size = New System.Drawing.Size(65, 18)
        Me.CellVatDesc.StylePriority.UseBorders = False
        Me.CellVatDesc.StylePriority.UseTextAlignment = False
        Me.CellVatDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellTax
        '
        Me.cellTax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTax.Location = New System.Drawing.Point(649, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(69, 18)
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseFont = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'celltotal
        '
        Me.celltotal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celltotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltotal.Location = New System.Drawing.Point(718, 0)
        Me.celltotal.Name = "celltotal"
        Me.celltotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotal.Size = New System.Drawing.Size(82, 18)
        Me.celltotal.StylePriority.UseBorders = False
        Me.celltotal.StylePriority.UseFont = False
        Me.celltotal.StylePriority.UseTextAlignment = False
        Me.celltotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTaxText, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 350
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTaxText
        '
        Me.lblTaxText.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblTaxText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTaxText.Location = New System.Drawing.Point(0, 0)
        Me.lblTaxText.Name = "lblTaxText"
        Me.lblTaxText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTaxText.Size = New System.Drawing.Size(800, 19)
        Me.lblTaxText.StylePriority.UseBorders = False
        Me.lblTaxText.StylePriority.UseFont = False
        Me.lblTaxText.StylePriority.UseTextAlignment = False
        Me.lblTaxText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Location = New System.Drawing.Point(525, 19)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow3, Me.XrTableRow18, Me.XrTableRow24, Me.XrTableRow19})
        Me.XrTable2.Size = New System.Drawing.Size(275, 331)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell7})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(275, 32)
        Me.XrTableRow4.StylePriority.UseBorders = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(142, 32)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Location = New System.Drawing.Point(142, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(133, 32)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellInvoiceNo, Me.cellDate})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(275, 32)
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'cellInvoiceNo
        '
        Me.cellInvoiceNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.cellInvoiceNo.Name = "cellInvoiceNo"
        Me.cellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceNo.Size = New System.Drawing.Size(142, 32)
        Me.cellInvoiceNo.StylePriority.UseBorders = False
        Me.cellInvoiceNo.StylePriority.UseFont = False
        Me.cellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellDate
        '
        Me.cellDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDate.Location = New System.Drawing.Point(142, 0)
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDate.Size = New System.Drawing.Size(133, 32)
        Me.cellDate.StylePriority.UseBorders = False
        Me.cellDate.StylePriority.UseFont = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.cellDocTh})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(275, 32)
        Me.XrTableRow6.StylePriority.UseBorders = False
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(142, 32)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Buyer's Order No."
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellDocTh
        '
        Me.cellDocTh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDocTh.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDocTh.Location = New System.Drawing.Point(142, 0)
        Me.cellDocTh.Name = "cellDocTh"
        Me.cellDocTh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDocTh.Size = New System.Drawing.Size(133, 32)
        Me.cellDocTh.StylePriority.UseBorders = False
        Me.cellDocTh.StylePriority.UseFont = False
        Me.cellDocTh.StylePriority.UseTextAlignment = False
        Me.cellDocTh.Text = "Date"
        Me.cellDocTh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBuyerOrderNo, Me.cellLRDate})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(275, 32)
        Me.XrTableRow7.StylePriority.UseBorders = False
        '
        'CellBuyerOrderNo
        '
        Me.CellBuyerOrderNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellBuyerOrderNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellBuyerOrderNo.Location = New System.Drawing.Point(0, 0)
        Me.CellBuyerOrderNo.Name = "CellBuyerOrderNo"
        Me.CellBuyerOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBuyerOrderNo.Size = New System.Drawing.Size(142, 32)
        Me.CellBuyerOrderNo.StylePriority.UseBorders = False
        Me.CellBuyerOrderNo.StylePriority.UseFont = False
        Me.CellBuyerOrderNo.StylePriority.UseTextAlignment = False
        Me.CellBuyerOrderNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellLRDate
        '
        Me.cellLRDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellLRDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellLRDate.Location = New System.Drawing.Point(142, 0)
        Me.cellLRDate.Name = "cellLRDate"
        Me.cellLRDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellLRDate.Size = New System.Drawing.Size(133, 32)
        Me.cellLRDate.StylePriority.UseBorders = False
        Me.cellLRDate.StylePriority.UseFont = False
        Me.cellLRDate.StylePriority.UseForeColor = False
        Me.cellLRDate.StylePriority.UseTextAlignment = False
        Me.cellLRDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(275, 32)
        Me.XrTableRow8.StylePriority.UseBorders = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(275, 32)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Despatch Document No. And Date"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDespatchDocNo})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(275, 35)
        Me.XrTableRow9.StylePriority.UseBorders = False
        '
        'CellDespatchDocNo
        '
        Me.CellDespatchDocNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDespatchDocNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDespatchDocNo.Location = New System.Drawing.Point(0, 0)
        Me.CellDespatchDocNo.Name = "CellDespatchDocNo"
        Me.CellDespatchDocNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDespatchDocNo.Size = New System.Drawing.Size(275, 35)
        Me.CellDespatchDocNo.StylePriority.UseBorders = False
        Me.CellDespatchDocNo.StylePriority.UseFont = False
        Me.CellDespatchDocNo.StylePriority.UseTextAlignment = False
        Me.CellDespatchDocNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell3})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(275, 35)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(137, 35)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "DespatchThrough"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell3.Location = New System.Drawing.Point(137, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(138, 35)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Destination"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDespatchThro, Me.cellDestinations})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(275, 35)
        '
        'CellDespatchThro
        '
        Me.CellDespatchThro.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDespatchThro.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellDespatchThro.Location = New System.Drawing.Point(0, 0)
        Me.CellDespatchThro.Name = "CellDespatchThro"
        Me.CellDespatchThro.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDespatchThro.Size = New System.Drawing.Size(137, 35)
        Me.CellDespatchThro.StylePriority.UseBorders = False
        Me.CellDespatchThro.StylePriority.UseFont = False
        Me.CellDespatchThro.StylePriority.UseTextAlignment = False
        Me.CellDespatchThro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellDestinations
        '
        Me.cellDestinations.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDestinations.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.cellDestinations.Location = New System.Drawing.Point(137, 0)
        Me.cellDestinations.Name = "cellDestinations"
        Me.cellDestinations.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDestinations.Size = New System.Drawing.Size(138, 35)
        Me.cellDestinations.StylePriority.UseBorders = False
        Me.cellDestinations.StylePriority.UseFont = False
        Me.cellDestinations.StylePriority.UseTextAlignment = False
        Me.cellDestinations.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(275, 35)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(275, 35)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Terms Of Delivery"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellTermsOfDeliver})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(275, 31)
        '
        'CellTermsOfDeliver
        '
        Me.CellTermsOfDeliver.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTermsOfDeliver.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellTermsOfDeliver.Location = New System.Drawing.Point(0, 0)
        Me.CellTermsOfDeliver.Name = "CellTermsOfDeliver"
        Me.CellTermsOfDeliver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTermsOfDeliver.Size = New System.Drawing.Size(275, 31)
        Me.CellTermsOfDeliver.StylePriority.UseBorders = False
        Me.CellTermsOfDeliver.StylePriority.UseFont = False
        Me.CellTermsOfDeliver.StylePriority.UseTextAlignment = False
        Me.CellTermsOfDeliver.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 19)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.Size = New System.Drawing.Size(525, 331)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreDetails})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(525, 149)
        '
        'cellStoreDetails
        '
        Me.cellStoreDetails.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellStoreDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lblcst, Me.lblStoreAddress, Me.lblStoreBrandName})
        Me.cellStoreDetails.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreDetails.Name = "cellStoreDetails"
        Me.cellStoreDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreDetails.Size = New System.Drawing.Size(525, 149)
        Me.cellStoreDetails.StylePriority.UseBorders = False
        Me.cellStoreDetails.Text = "cellStoreDetails"
        '
        'Lblcst
        '
        Me.Lblcst.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Lblcst.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Lblcst.Location = New System.Drawing.Point(0, 81)
        Me.Lblcst.Multiline = True
        Me.Lblcst.Name = "Lblcst"
        Me.Lblcst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lblcst.Size = New System.Drawing.Size(425, 64)
        Me.Lblcst.StylePriority.UseBorders = False
        Me.Lblcst.StylePriority.UseFont = False
        '
        'lblStoreAddress
        '
        Me.lblStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress.Location = New System.Drawing.Point(1, 26)
        Me.lblStoreAddress.Multiline = True
        Me.lblStoreAddress.Name = "lblStoreAddress"
        Me.lblStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress.Size = New System.Drawing.Size(425, 55)
        Me.lblStoreAddress.StylePriority.UseBorders = False
        Me.lblStoreAddress.StylePriority.UseFont = False
        Me.lblStoreAddress.StylePriority.UseTextAlignment = False
        Me.lblStoreAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblStoreBrandName
        '
        Me.lblStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreBrandName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrandName.Location = New System.Drawing.Point(1, 1)
        Me.lblStoreBrandName.Name = "lblStoreBrandName"
        Me.lblStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrandName.Size = New System.Drawing.Size(425, 25)
        Me.lblStoreBrandName.StylePriority.UseBorders = False
        Me.lblStoreBrandName.StylePriority.UseFont = False
        Me.lblStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerDetails})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(525, 182)
        '
        'cellCustomerDetails
        '
        Me.cellCustomerDetails.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustomerDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.LblTIN, Me.lblBuyAdd, Me.LblStoreName, Me.LblBuyer})
        Me.cellCustomerDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomerDetails.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerDetails.Multiline = True
        Me.cellCustomerDetails.Name = "cellCustomerDetails"
        Me.cellCustomerDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerDetails.Size = New System.Drawing.Size(525, 182)
        Me.cellCustomerDetails.StylePriority.UseBorders = False
        Me.cellCustomerDetails.StylePriority.UseFont = False
        '
        'LblTIN
        '
        Me.LblTIN.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.LblTIN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTIN.Location = New System.Drawing.Point(0, 116)
        Me.LblTIN.Multiline = True
        Me.LblTIN.Name = "LblTIN"
        Me.LblTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblTIN.Size = New System.Drawing.Size(425, 41)
        Me.LblTIN.StylePriority.UseBorders = False
        Me.LblTIN.StylePriority.UseFont = False
        '
        'lblBuyAdd
        '
        Me.lblBuyAdd.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblBuyAdd.Location = New System.Drawing.Point(0, 47)
        Me.lblBuyAdd.Multiline = True
        Me.lblBuyAdd.Name = "lblBuyAdd"
        Me.lblBuyAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBuyAdd.Size = New System.Drawing.Size(425, 69)
        Me.lblBuyAdd.StylePriority.UseBorders = False
        '
        'LblStoreName
        '
        Me.LblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.LblStoreName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LblStoreName.Location = New System.Drawing.Point(0, 25)
        Me.LblStoreName.Name = "LblStoreName"
        Me.LblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblStoreName.Size = New System.Drawing.Size(425, 22)
        Me.LblStoreName.StylePriority.UseBorders = False
        Me.LblStoreName.StylePriority.UseFont = False
        Me.LblStoreName.StylePriority.UseTextAlignment = False
        Me.LblStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LblBuyer
        '
        Me.LblBuyer.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.LblBuyer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.LblBuyer.Location = New System.Drawing.Point(0, 0)
        Me.LblBuyer.Name = "LblBuyer"
        Me.LblBuyer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LblBuyer.Size = New System.Drawing.Size(425, 25)
        Me.LblBuyer.StylePriority.UseBorders = False
        Me.LblBuyer.StylePriority.UseFont = False
        Me.LblBuyer.StylePriority.UseTextAlignment = False
        Me.LblBuyer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 17
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable3.Size = New System.Drawing.Size(800, 17)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell15, Me.XrTableCell21, Me.XrTableCell28, Me.XrTableCell16, Me.XrTableCell8, Me.XrTableCell22, Me.XrTableCell31, Me.XrTableCell18, Me.XrTableCell32, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(800, 17)
        Me.XrTableRow10.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(35, 17)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "S.NO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell15.Location = New System.Drawing.Point(35, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(62, 17)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Text = "ItemCode"
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(97, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(190, 17)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Description Of Goods"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell28.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(42, 17)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "Size"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell16.Location = New System.Drawing.Point(329, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(44, 17)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "QTY"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(373, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(54, 17)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "MRP"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(427, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(55, 17)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Price"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell31.Location = New System.Drawing.Point(482, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(44, 17)
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "Disc%"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(526, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(58, 17)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "DiscAmt"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell32.Location = New System.Drawing.Point(584, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(65, 17)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "VAT"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(649, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(69, 17)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "VATAmt"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Location = New System.Drawing.Point(718, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(82, 17)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "AMOUNT"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.lblTerms, Me.XrTable11, Me.XrTable7, Me.XrTable10, Me.XrTable9, Me.XrTable8, Me.XrTable6})
        Me.ReportFooter.Height = 700
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.StylePriority.UseBorders = False
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 34)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable4.Size = New System.Drawing.Size(350, 100)
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(350, 100)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TableDes})
        Me.XrTableCell27.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(350, 100)
        Me.XrTableCell27.StylePriority.UseBorders = False
        '
        'TableDes
        '
        Me.TableDes.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TableDes.Location = New System.Drawing.Point(0, 0)
        Me.TableDes.Name = "TableDes"
        Me.TableDes.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23, Me.XrTableRow30, Me.XrTableRow31})
        Me.TableDes.Size = New System.Drawing.Size(300, 60)
        Me.TableDes.StylePriority.UseBorders = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(300, 20)
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "TAX DESCRITION"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell44, Me.XrTableCell39})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell44.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell44.Size = New System.Drawing.Size(150, 20)
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell39.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(150, 20)
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.XrTableCell47})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell46.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(150, 20)
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell47.Location = New System.Drawing.Point(150, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell47.Size = New System.Drawing.Size(150, 20)
        Me.XrTableCell47.StylePriority.UseFont = False
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTerms
        '
        Me.lblTerms.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerms.Location = New System.Drawing.Point(0, 199)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(800, 150)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'XrTable11
        '
        Me.XrTable11.Location = New System.Drawing.Point(0, 349)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow33, Me.XrTableRow34, Me.XrTableRow35, Me.XrTableRow36})
        Me.XrTable11.Size = New System.Drawing.Size(800, 68)
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell52, Me.CellStorenameEnd})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Size = New System.Drawing.Size(800, 17)
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell52.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell52.Size = New System.Drawing.Size(550, 17)
        Me.XrTableCell52.StylePriority.UseBorders = False
        '
        'CellStorenameEnd
        '
        Me.CellStorenameEnd.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellStorenameEnd.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellStorenameEnd.Location = New System.Drawing.Point(550, 0)
        Me.CellStorenameEnd.Name = "CellStorenameEnd"
        Me.CellStorenameEnd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStorenameEnd.Size = New System.Drawing.Size(250, 17)
        Me.CellStorenameEnd.StylePriority.UseBorders = False
        Me.CellStorenameEnd.StylePriority.UseFont = False
        Me.CellStorenameEnd.StylePriority.UseTextAlignment = False
        Me.CellStorenameEnd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell50, Me.XrTableCell55})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(800, 17)
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline)
        Me.XrTableCell50.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell50.Size = New System.Drawing.Size(550, 17)
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.Text = "Declaration : "
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell55.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell55.Size = New System.Drawing.Size(250, 17)
        Me.XrTableCell55.StylePriority.UseBorders = False
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell56, Me.XrTableCell57})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(800, 17)
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell56.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTableCell56.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell56.Size = New System.Drawing.Size(550, 17)
        Me.XrTableCell56.StylePriority.UseBorders = False
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.StylePriority.UseTextAlignment = False
        Me.XrTableCell56.Text = "We declare that this invoice shows the actual price of the goods"
        Me.XrTableCell56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell57.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell57.Size = New System.Drawing.Size(250, 17)
        Me.XrTableCell57.StylePriority.UseBorders = False
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(800, 17)
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell58.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTableCell58.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell58.Size = New System.Drawing.Size(550, 17)
        Me.XrTableCell58.StylePriority.UseBorders = False
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.Text = "described and that all particulars are true and correct."
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell59.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell59.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell59.Size = New System.Drawing.Size(250, 17)
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "Authorized Signatory"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(0, 174)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32})
        Me.XrTable7.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.CellDueDate})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell49.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell49.Size = New System.Drawing.Size(118, 25)
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "Please Pay Before :"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDueDate
        '
        Me.CellDueDate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDueDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CellDueDate.Location = New System.Drawing.Point(118, 0)
        Me.CellDueDate.Name = "CellDueDate"
        Me.CellDueDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDueDate.Size = New System.Drawing.Size(682, 25)
        Me.CellDueDate.StylePriority.UseBorders = False
        Me.CellDueDate.StylePriority.UseFont = False
        Me.CellDueDate.StylePriority.UseTextAlignment = False
        Me.CellDueDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 134)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28, Me.XrTableRow29})
        Me.XrTable10.Size = New System.Drawing.Size(800, 40)
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAmount, Me.CellAmtWords})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(800, 20)
        '
        'CellAmount
        '
        Me.CellAmount.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.CellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.CellAmount.Location = New System.Drawing.Point(0, 0)
        Me.CellAmount.Name = "CellAmount"
        Me.CellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmount.Size = New System.Drawing.Size(119, 20)
        Me.CellAmount.StylePriority.UseBorders = False
        Me.CellAmount.StylePriority.UseFont = False
        Me.CellAmount.StylePriority.UseTextAlignment = False
        Me.CellAmount.Text = "Amount(In Words)"
        Me.CellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAmtWords
        '
        Me.CellAmtWords.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellAmtWords.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellAmtWords.Location = New System.Drawing.Point(119, 0)
        Me.CellAmtWords.Name = "CellAmtWords"
        Me.CellAmtWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmtWords.Size = New System.Drawing.Size(681, 20)
        Me.CellAmtWords.StylePriority.UseBorders = False
        Me.CellAmtWords.StylePriority.UseFont = False
        Me.CellAmtWords.StylePriority.UseTextAlignment = False
        Me.CellAmtWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.CellRemarks})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(800, 20)
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell43.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell43.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(118, 20)
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        Me.XrTableCell43.Text = "Remarks"
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellRemarks
        '
        Me.CellRemarks.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CellRemarks.Location = New System.Drawing.Point(118, 0)
        Me.CellRemarks.Name = "CellRemarks"
        Me.CellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRemarks.Size = New System.Drawing.Size(682, 20)
        Me.CellRemarks.StylePriority.UseBorders = False
        Me.CellRemarks.StylePriority.UseFont = False
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(500, 34)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow25, Me.XrTableRow27, Me.XrTableRow26, Me.XrTableRow22})
        Me.XrTable9.Size = New System.Drawing.Size(300, 100)
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42, Me.CellTotalwitoTax})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell42.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(217, 20)
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "Total Amount Without Tax"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTotalwitoTax
        '
        Me.CellTotalwitoTax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalwitoTax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellTotalwitoTax.Location = New System.Drawing.Point(217, 0)
        Me.CellTotalwitoTax.Name = "CellTotalwitoTax"
        Me.CellTotalwitoTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalwitoTax.Size = New System.Drawing.Size(83, 20)
        Me.CellTotalwitoTax.StylePriority.UseBorders = False
        Me.CellTotalwitoTax.StylePriority.UseFont = False
        Me.CellTotalwitoTax.StylePriority.UseTextAlignment = False
        Me.CellTotalwitoTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48, Me.CellDiscountAmt})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell48.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell48.Size = New System.Drawing.Size(217, 20)
        Me.XrTableCell48.StylePriority.UseFont = False
        Me.XrTableCell48.StylePriority.UseTextAlignment = False
        Me.XrTableCell48.Text = "Discount Amt."
        Me.XrTableCell48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDiscountAmt
        '
        Me.CellDiscountAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDiscountAmt.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellDiscountAmt.Location = New System.Drawing.Point(217, 0)
        Me.CellDiscountAmt.Name = "CellDiscountAmt"
        Me.CellDiscountAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDiscountAmt.Size = New System.Drawing.Size(83, 20)
        Me.CellDiscountAmt.StylePriority.UseBorders = False
        Me.CellDiscountAmt.StylePriority.UseFont = False
        Me.CellDiscountAmt.StylePriority.UseTextAlignment = False
        Me.CellDiscountAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54, Me.CellTotalVat})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell54.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell54.Size = New System.Drawing.Size(217, 20)
        Me.XrTableCell54.StylePriority.UseFont = False
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        Me.XrTableCell54.Text = "Total Vat."
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTotalVat
        '
        Me.CellTotalVat.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalVat.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellTotalVat.Location = New System.Drawing.Point(217, 0)
        Me.CellTotalVat.Name = "CellTotalVat"
        Me.CellTotalVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalVat.Size = New System.Drawing.Size(83, 20)
        Me.CellTotalVat.StylePriority.UseBorders = False
        Me.CellTotalVat.StylePriority.UseFont = False
        Me.CellTotalVat.StylePriority.UseTextAlignment = False
        Me.CellTotalVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.CellRoundOff})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell51.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell51.Size = New System.Drawing.Size(217, 20)
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        Me.XrTableCell51.Text = "Round Off"
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellRoundOff
        '
        Me.CellRoundOff.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellRoundOff.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellRoundOff.Location = New System.Drawing.Point(217, 0)
        Me.CellRoundOff.Name = "CellRoundOff"
        Me.CellRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRoundOff.Size = New System.Drawing.Size(83, 20)
        Me.CellRoundOff.StylePriority.UseBorders = False
        Me.CellRoundOff.StylePriority.UseFont = False
        Me.CellRoundOff.StylePriority.UseTextAlignment = False
        Me.CellRoundOff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45, Me.CellTotalBill})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(300, 20)
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell45.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(217, 20)
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.StylePriority.UseFont = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.Text = "Total Bill Amount Rs."
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTotalBill
        '
        Me.CellTotalBill.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalBill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellTotalBill.Location = New System.Drawing.Point(217, 0)
        Me.CellTotalBill.Name = "CellTotalBill"
        Me.CellTotalBill.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalBill.Size = New System.Drawing.Size(83, 20)
        Me.CellTotalBill.StylePriority.UseBorders = False
        Me.CellTotalBill.StylePriority.UseFont = False
        Me.CellTotalBill.StylePriority.UseTextAlignment = False
        Me.CellTotalBill.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 417)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15})
        Me.XrTable8.Size = New System.Drawing.Size(800, 18)
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell36})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(800, 18)
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell36.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell36.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(800, 18)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.StylePriority.UseFont = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.Text = "This is a computer generated invoice."
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTable6.Size = New System.Drawing.Size(800, 34)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Celllbltotal, Me.XrTableCell10, Me.CellGqty, Me.XrTableCell30, Me.XrTableCell2, Me.Celllbltotal12, Me.cellGDisc, Me.CellGVATDesc, Me.cellGtax, Me.cellGtotal})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(800, 17)
        '
        'Celllbltotal
        '
        Me.Celllbltotal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Celllbltotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Celllbltotal.Location = New System.Drawing.Point(0, 0)
        Me.Celllbltotal.Name = "Celllbltotal"
        Me.Celllbltotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Celllbltotal.Size = New System.Drawing.Size(287, 17)
        Me.Celllbltotal.StylePriority.UseBorders = False
        Me.Celllbltotal.StylePriority.UseFont = False
        Me.Celllbltotal.StylePriority.UseTextAlignment = False
        Me.Celllbltotal.Text = "Total"
        Me.Celllbltotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(42, 17)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        '
        'CellGqty
        '
        Me.CellGqty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellGqty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellGqty.Location = New System.Drawing.Point(329, 0)
        Me.CellGqty.Name = "CellGqty"
        Me.CellGqty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGqty.Size = New System.Drawing.Size(44, 17)
        Me.CellGqty.StylePriority.UseBorders = False
        Me.CellGqty.StylePriority.UseFont = False
        Me.CellGqty.StylePriority.UseTextAlignment = False
        Me.CellGqty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Location = New System.Drawing.Point(373, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(53, 17)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Location = New System.Drawing.Point(426, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(56, 17)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'Celllbltotal12
        '
        Me.Celllbltotal12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Celllbltotal12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Celllbltotal12.Location = New System.Drawing.Point(482, 0)
        Me.Celllbltotal12.Name = "Celllbltotal12"
        Me.Celllbltotal12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Celllbltotal12.Size = New System.Drawing.Size(43, 17)
        Me.Celllbltotal12.StylePriority.UseBorders = False
        Me.Celllbltotal12.StylePriority.UseFont = False
        Me.Celllbltotal12.StylePriority.UseTextAlignment = False
        Me.Celllbltotal12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGDisc
        '
        Me.cellGDisc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGDisc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellGDisc.Location = New System.Drawing.Point(525, 0)
        Me.cellGDisc.Name = "cellGDisc"
        Me.cellGDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGDisc.Size = New System.Drawing.Size(59, 17)
        Me.cellGDisc.StylePriority.UseBorders = False
        Me.cellGDisc.StylePriority.UseFont = False
        Me.cellGDisc.StylePriority.UseTextAlignment = False
        Me.cellGDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellGVATDesc
        '
        Me.CellGVATDesc.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellGVATDesc.Location = New System.Drawing.Point(584, 0)
        Me.CellGVATDesc.Name = "CellGVATDesc"
        Me.CellGVATDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGVATDesc.Size = New System.Drawing.Size(64, 17)
        Me.CellGVATDesc.StylePriority.UseBorders = False
        Me.CellGVATDesc.StylePriority.UseTextAlignment = False
        Me.CellGVATDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGtax
        '
        Me.cellGtax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGtax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellGtax.Location = New System.Drawing.Point(648, 0)
        Me.cellGtax.Name = "cellGtax"
        Me.cellGtax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtax.Size = New System.Drawing.Size(70, 17)
        Me.cellGtax.StylePriority.UseBorders = False
        Me.cellGtax.StylePriority.UseFont = False
        Me.cellGtax.StylePriority.UseTextAlignment = False
        Me.cellGtax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGtotal
        '
        Me.cellGtotal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGtotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellGtotal.Location = New System.Drawing.Point(718, 0)
        Me.cellGtotal.Name = "cellGtotal"
        Me.cellGtotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtotal.Size = New System.Drawing.Size(82, 17)
        Me.cellGtotal.StylePriority.UseBorders = False
        Me.cellGtotal.StylePriority.UseFont = False
        Me.cellGtotal.StylePriority.UseTextAlignment = False
        Me.cellGtotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell14, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell29, Me.XrTableCell33, Me.XrTableCell34})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(800, 17)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(338, 17)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell11.Location = New System.Drawing.Point(338, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(34, 17)
        Me.XrTableCell11.StylePriority.UseBorders = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell12.Location = New System.Drawing.Point(372, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(40, 17)
        Me.XrTableCell12.StylePriority.UseBorders = False
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell14.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(60, 17)
        Me.XrTableCell14.StylePriority.UseBorders = False
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell23.Location = New System.Drawing.Point(472, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(70, 17)
        Me.XrTableCell23.StylePriority.UseBorders = False
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell24.Location = New System.Drawing.Point(542, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(35, 17)
        Me.XrTableCell24.StylePriority.UseBorders = False
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell25.Location = New System.Drawing.Point(577, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(64, 17)
        Me.XrTableCell25.StylePriority.UseBorders = False
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell29.Location = New System.Drawing.Point(641, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(35, 17)
        Me.XrTableCell29.StylePriority.UseBorders = False
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell33.Location = New System.Drawing.Point(676, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(40, 17)
        Me.XrTableCell33.StylePriority.UseBorders = False
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Location = New System.Drawing.Point(716, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(84, 17)
        Me.XrTableCell34.StylePriority.UseBorders = False
        '
        'AffinityBill4WS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Margins = New System.Drawing.Printing.Margins(20, 0, 100, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
