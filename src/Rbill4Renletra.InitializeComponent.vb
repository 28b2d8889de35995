Imports DevExpress.XtraReports.UI

Partial Public Class Rbill4Renletra
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rbill4Renletra))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tblProducts = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPrice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTAmtRs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTamtPs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotAmtRs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotAmtPs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHoAddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHoAddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHoTelFax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHoEmail = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellHoWebsite = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblBillNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStrAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblStore = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Name = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Name = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Name = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Name = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Name = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Add1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Add1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Add1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Add1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Add1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Add2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Add2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Add2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Add2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Add2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Add3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Add3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Add3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Add3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Add3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Cpin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Cpin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Cpin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Cpin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Cpin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStr1Tel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr2Tel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr3Tel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr4Tel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStr5Tel = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblCusInfo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCusInfo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVatNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBillDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.tblProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblStore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProducts})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblProducts
        '
        Me.tblProducts.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblProducts.Location = New System.Drawing.Point(0, 0)
        Me.tblProducts.Name = "tblProducts"
        Me.tblProducts.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.tblProducts.Size = New System.Drawing.Size(825, 20)
        Me.tblProducts.StylePriority.UseBorders = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellQty, Me.cellDescription, Me.cellPrice, Me.cellTAmtRs, Me.cellTamtPs})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(825, 20)
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Location = New System.Drawing.Point(0, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(54, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDescription
        '
        Me.cellDescription.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDescription.Location = New System.Drawing.Point(54, 0)
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDescription.Size = New System.Drawing.Size(356, 20)
        Me.cellDescription.StylePriority.UseBorders = False
        Me.cellDescription.StylePriority.UseTextAlignment = False
        Me.cellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPrice
        '
        Me.cellPrice.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellPrice.Location = New System.Drawing.Point(410, 0)
        Me.cellPrice.Name = "cellPrice"
        Me.cellPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPrice.Size = New System.Drawing.Size(136, 20)
        Me.cellPrice.StylePriority.UseBorders = False
        Me.cellPrice.StylePriority.UseTextAlignment = False
        Me.cellPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTAmtRs
        '
        Me.cellTAmtRs.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTAmtRs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTAmtRs.Location = New System.Drawing.Point(546, 0)
        Me.cellTAmtRs.Name = "cellTAmtRs"
        Me.cellTAmtRs.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTAmtRs.Size = New System.Drawing.Size(139, 20)
        Me.cellTAmtRs.StylePriority.UseBorders = False
        Me.cellTAmtRs.StylePriority.UseFont = False
        Me.cellTAmtRs.StylePriority.UseTextAlignment = False
        Me.cellTAmtRs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTamtPs
        '
        Me.cellTamtPs.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTamtPs.Location = New System.Drawing.Point(685, 0)
        Me.cellTamtPs.Name = "cellTamtPs"
        Me.cellTamtPs.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTamtPs.Size = New System.Drawing.Size(140, 20)
        Me.cellTamtPs.StylePriority.UseBorders = False
        Me.cellTamtPs.StylePriority.UseTextAlignment = False
        Me.cellTamtPs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.ReportFooter.Height = 250
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable4.Size = New System.Drawing.Size(825, 110)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(825, 110)
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.XrTable7, Me.XrLabel10})
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(825, 110)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(1, 51)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(592, 58)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = resources.GetString("XrLabel11.Text")
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(500, 1)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.Size = New System.Drawing.Size(325, 20)
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.cellTotAmtRs, Me.cellTotAmtPs})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(325, 20)
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(46, 20)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Total"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTotAmtRs
        '
        Me.cellTotAmtRs.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotAmtRs.Location = New System.Drawing.Point(46, 0)
        Me.cellTotAmtRs.Name = "cellTotAmtRs"
        Me.cellTotAmtRs.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmtRs.Size = New System.Drawing.Size(139, 20)
        Me.cellTotAmtRs.StylePriority.UseBorders = False
        Me.cellTotAmtRs.StylePriority.UseTextAlignment = False
        Me.cellTotAmtRs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotAmtPs
        '
        Me.cellTotAmtPs.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotAmtPs.Location = New System.Drawing.Point(185, 0)
        Me.cellTotAmtPs.Name = "cellTotAmtPs"
        Me.cellTotAmtPs.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmtPs.Size = New System.Drawing.Size(140, 20)
        Me.cellTotAmtPs.StylePriority.UseBorders = False
        Me.cellTotAmtPs.StylePriority.UseTextAlignment = False
        Me.cellTotAmtPs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.Location = New System.Drawing.Point(1, 1)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(482, 50)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = resources.GetString("XrLabel10.Text")
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.lblStrAddress, Me.XrLabel14, Me.tblStore, Me.XrTable5, Me.XrTable8})
        Me.PageHeader.Height = 469
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(825, 200)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(825, 200)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbxLogo, Me.XrLabel1})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(218, 200)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.Location = New System.Drawing.Point(10, 3)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New System.Drawing.Size(177, 101)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(3, 104)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(198, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "DIRECT FROM THE FACTORY"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrTable3})
        Me.XrTableCell2.Location = New System.Drawing.Point(218, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(429, 200)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "XrTableCell2"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(35, 8)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(139, 25)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Invoice"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(35, 50)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(223, 17)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "DIRECT FROM THE FACTORY"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(35, 33)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(223, 17)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Sample Trading Co"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable3.Location = New System.Drawing.Point(35, 75)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow7, Me.XrTableRow6, Me.XrTableRow4, Me.XrTableRow8, Me.XrTableRow9})
        Me.XrTable3.Size = New System.Drawing.Size(389, 120)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(389, 20)
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "HEAD OFFICE :"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHoAddress1})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(389, 20)
        '
        'cellHoAddress1
        '
        Me.cellHoAddress1.Location = New System.Drawing.Point(0, 0)
        Me.cellHoAddress1.Name = "cellHoAddress1"
        Me.cellHoAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHoAddress1.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHoAddress2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(389, 20)
        '
        'cellHoAddress2
        '
        Me.cellHoAddress2.Location = New System.Drawing.Point(0, 0)
        Me.cellHoAddress2.Name = "cellHoAddress2"
        Me.cellHoAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHoAddress2.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHoTelFax})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(389, 20)
        '
        'cellHoTelFax
        '
        Me.cellHoTelFax.Location = New System.Drawing.Point(0, 0)
        Me.cellHoTelFax.Name = "cellHoTelFax"
        Me.cellHoTelFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHoTelFax.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHoEmail})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(389, 20)
        '
        'cellHoEmail
        '
        Me.cellHoEmail.Location = New System.Drawing.Point(0, 0)
        Me.cellHoEmail.Name = "cellHoEmail"
        Me.cellHoEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHoEmail.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellHoWebsite})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(389, 20)
        '
        'cellHoWebsite
        '
        Me.cellHoWebsite.Location = New System.Drawing.Point(0, 0)
        Me.cellHoWebsite.Name = "cellHoWebsite"
        Me.cellHoWebsite.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHoWebsite.Size = New System.Drawing.Size(389, 20)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBillNo, Me.XrTable2})
        Me.XrTableCell3.Location = New System.Drawing.Point(647, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(178, 200)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'lblBillNo
        '
        Me.lblBillNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBillNo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillNo.Location = New System.Drawing.Point(0, 83)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBillNo.Size = New System.Drawing.Size(169, 42)
        Me.lblBillNo.StylePriority.UseBorders = False
        Me.lblBillNo.StylePriority.UseFont = False
        Me.lblBillNo.StylePriority.UseTextAlignment = False
        Me.lblBillNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(9, 17)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(162, 62)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(162, 62)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(162, 62)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Location = New System.Drawing.Point(75, 33)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(42, 16)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Credit"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Location = New System.Drawing.Point(8, 33)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(34, 16)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Cash"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Location = New System.Drawing.Point(42, 33)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(16, 16)
        '
        'XrLabel3
        '
        Me.XrLabel3.Location = New System.Drawing.Point(117, 33)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(16, 16)
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Location = New System.Drawing.Point(3, 2)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(139, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Payment Method"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStrAddress
        '
        Me.lblStrAddress.BackColor = System.Drawing.Color.Gray
        Me.lblStrAddress.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblStrAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrAddress.ForeColor = System.Drawing.Color.White
        Me.lblStrAddress.Location = New System.Drawing.Point(0, 200)
        Me.lblStrAddress.Name = "lblStrAddress"
        Me.lblStrAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAddress.Size = New System.Drawing.Size(825, 25)
        Me.lblStrAddress.StylePriority.UseBackColor = False
        Me.lblStrAddress.StylePriority.UseBorders = False
        Me.lblStrAddress.StylePriority.UseFont = False
        Me.lblStrAddress.StylePriority.UseForeColor = False
        Me.lblStrAddress.StylePriority.UseTextAlignment = False
        Me.lblStrAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.Location = New System.Drawing.Point(0, 225)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(825, 25)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "OTHER LOCAL BRANCHES :"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tblStore
        '
        Me.tblStore.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblStore.Location = New System.Drawing.Point(0, 250)
        Me.tblStore.Name = "tblStore"
        Me.tblStore.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow18, Me.XrTableRow17, Me.XrTableRow16, Me.XrTableRow15, Me.XrTableRow14})
        Me.tblStore.Size = New System.Drawing.Size(825, 120)
        Me.tblStore.StylePriority.UseBorders = False
        Me.tblStore.StylePriority.UseFont = False
        Me.tblStore.StylePriority.UseTextAlignment = False
        Me.tblStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Name, Me.cellStr2Name, Me.cellStr3Name, Me.cellStr4Name, Me.cellStr5Name})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Name
        '
        Me.cellStr1Name.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.cellStr1Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStr1Name.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Name.Name = "cellStr1Name"
        Me.cellStr1Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Name.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Name.StylePriority.UseBorders = False
        Me.cellStr1Name.StylePriority.UseFont = False
        Me.cellStr1Name.StylePriority.UseTextAlignment = False
        Me.cellStr1Name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellStr2Name
        '
        Me.cellStr2Name.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellStr2Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStr2Name.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Name.Name = "cellStr2Name"
        Me.cellStr2Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Name.Size = New System.Drawing.Size(165, 20)
        Me.cellStr2Name.StylePriority.UseBorders = False
        Me.cellStr2Name.StylePriority.UseFont = False
        '
        'cellStr3Name
        '
        Me.cellStr3Name.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellStr3Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStr3Name.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Name.Name = "cellStr3Name"
        Me.cellStr3Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Name.Size = New System.Drawing.Size(165, 20)
        Me.cellStr3Name.StylePriority.UseBorders = False
        Me.cellStr3Name.StylePriority.UseFont = False
        '
        'cellStr4Name
        '
        Me.cellStr4Name.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellStr4Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStr4Name.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Name.Name = "cellStr4Name"
        Me.cellStr4Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Name.Size = New System.Drawing.Size(165, 20)
        Me.cellStr4Name.StylePriority.UseBorders = False
        Me.cellStr4Name.StylePriority.UseFont = False
        '
        'cellStr5Name
        '
        Me.cellStr5Name.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellStr5Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStr5Name.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Name.Name = "cellStr5Name"
        Me.cellStr5Name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Name.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Name.StylePriority.UseBorders = False
        Me.cellStr5Name.StylePriority.UseFont = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Add1, Me.cellStr2Add1, Me.cellStr3Add1, Me.cellStr4Add1, Me.cellStr5Add1})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Add1
        '
        Me.cellStr1Add1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellStr1Add1.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Add1.Name = "cellStr1Add1"
        Me.cellStr1Add1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Add1.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Add1.StylePriority.UseBorders = False
        Me.cellStr1Add1.StylePriority.UseTextAlignment = False
        Me.cellStr1Add1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellStr2Add1
        '
        Me.cellStr2Add1.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Add1.Name = "cellStr2Add1"
        Me.cellStr2Add1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Add1.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr3Add1
        '
        Me.cellStr3Add1.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Add1.Name = "cellStr3Add1"
        Me.cellStr3Add1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Add1.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr4Add1
        '
        Me.cellStr4Add1.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Add1.Name = "cellStr4Add1"
        Me.cellStr4Add1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Add1.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr5Add1
        '
        Me.cellStr5Add1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellStr5Add1.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Add1.Name = "cellStr5Add1"
        Me.cellStr5Add1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Add1.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Add1.StylePriority.UseBorders = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Add2, Me.cellStr2Add2, Me.cellStr3Add2, Me.cellStr4Add2, Me.cellStr5Add2})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Add2
        '
        Me.cellStr1Add2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellStr1Add2.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Add2.Name = "cellStr1Add2"
        Me.cellStr1Add2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Add2.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Add2.StylePriority.UseBorders = False
        '
        'cellStr2Add2
        '
        Me.cellStr2Add2.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Add2.Name = "cellStr2Add2"
        Me.cellStr2Add2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Add2.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr3Add2
        '
        Me.cellStr3Add2.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Add2.Name = "cellStr3Add2"
        Me.cellStr3Add2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Add2.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr4Add2
        '
        Me.cellStr4Add2.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Add2.Name = "cellStr4Add2"
        Me.cellStr4Add2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Add2.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr5Add2
        '
        Me.cellStr5Add2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellStr5Add2.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Add2.Name = "cellStr5Add2"
        Me.cellStr5Add2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Add2.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Add2.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Add3, Me.cellStr2Add3, Me.cellStr3Add3, Me.cellStr4Add3, Me.cellStr5Add3})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Add3
        '
        Me.cellStr1Add3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellStr1Add3.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Add3.Name = "cellStr1Add3"
        Me.cellStr1Add3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Add3.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Add3.StylePriority.UseBorders = False
        '
        'cellStr2Add3
        '
        Me.cellStr2Add3.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Add3.Name = "cellStr2Add3"
        Me.cellStr2Add3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Add3.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr3Add3
        '
        Me.cellStr3Add3.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Add3.Name = "cellStr3Add3"
        Me.cellStr3Add3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Add3.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr4Add3
        '
        Me.cellStr4Add3.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Add3.Name = "cellStr4Add3"
        Me.cellStr4Add3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Add3.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr5Add3
        '
        Me.cellStr5Add3.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellStr5Add3.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Add3.Name = "cellStr5Add3"
        Me.cellStr5Add3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Add3.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Add3.StylePriority.UseBorders = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Cpin, Me.cellStr2Cpin, Me.cellStr3Cpin, Me.cellStr4Cpin, Me.cellStr5Cpin})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Cpin
        '
        Me.cellStr1Cpin.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellStr1Cpin.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Cpin.Name = "cellStr1Cpin"
        Me.cellStr1Cpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Cpin.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Cpin.StylePriority.UseBorders = False
        '
        'cellStr2Cpin
        '
        Me.cellStr2Cpin.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Cpin.Name = "cellStr2Cpin"
        Me.cellStr2Cpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Cpin.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr3Cpin
        '
        Me.cellStr3Cpin.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Cpin.Name = "cellStr3Cpin"
        Me.cellStr3Cpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Cpin.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr4Cpin
        '
        Me.cellStr4Cpin.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Cpin.Name = "cellStr4Cpin"
        Me.cellStr4Cpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Cpin.Size = New System.Drawing.Size(165, 20)
        '
        'cellStr5Cpin
        '
        Me.cellStr5Cpin.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellStr5Cpin.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Cpin.Name = "cellStr5Cpin"
        Me.cellStr5Cpin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Cpin.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Cpin.StylePriority.UseBorders = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStr1Tel, Me.cellStr2Tel, Me.cellStr3Tel, Me.cellStr4Tel, Me.cellStr5Tel})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(825, 20)
        '
        'cellStr1Tel
        '
        Me.cellStr1Tel.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellStr1Tel.Location = New System.Drawing.Point(0, 0)
        Me.cellStr1Tel.Name = "cellStr1Tel"
        Me.cellStr1Tel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr1Tel.Size = New System.Drawing.Size(165, 20)
        Me.cellStr1Tel.StylePriority.UseBorders = False
        '
        'cellStr2Tel
        '
        Me.cellStr2Tel.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellStr2Tel.Location = New System.Drawing.Point(165, 0)
        Me.cellStr2Tel.Name = "cellStr2Tel"
        Me.cellStr2Tel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr2Tel.Size = New System.Drawing.Size(165, 20)
        Me.cellStr2Tel.StylePriority.UseBorders = False
        '
        'cellStr3Tel
        '
        Me.cellStr3Tel.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellStr3Tel.Location = New System.Drawing.Point(330, 0)
        Me.cellStr3Tel.Name = "cellStr3Tel"
        Me.cellStr3Tel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr3Tel.Size = New System.Drawing.Size(165, 20)
        Me.cellStr3Tel.StylePriority.UseBorders = False
        '
        'cellStr4Tel
        '
        Me.cellStr4Tel.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellStr4Tel.Location = New System.Drawing.Point(495, 0)
        Me.cellStr4Tel.Name = "cellStr4Tel"
        Me.cellStr4Tel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr4Tel.Size = New System.Drawing.Size(165, 20)
        Me.cellStr4Tel.StylePriority.UseBorders = False
        '
        'cellStr5Tel
        '
        Me.cellStr5Tel.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellStr5Tel.Location = New System.Drawing.Point(660, 0)
        Me.cellStr5Tel.Name = "cellStr5Tel"
        Me.cellStr5Tel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStr5Tel.Size = New System.Drawing.Size(165, 20)
        Me.cellStr5Tel.StylePriority.UseBorders = False
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(0, 449)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable5.Size = New System.Drawing.Size(825, 20)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell15, Me.XrTableCell13, Me.XrTableCell14})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(825, 20)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(54, 20)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "QTY"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(54, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(356, 20)
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "DESCRIPTION"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(410, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(136, 20)
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "UNIT PRICE"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(546, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(139, 20)
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = " £"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(685, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(140, 20)
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "P"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Location = New System.Drawing.Point(0, 370)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable8.Size = New System.Drawing.Size(825, 79)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell50})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(825, 79)
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCusInfo2, Me.lblCusInfo1, Me.lblVatNo, Me.XrLabel13, Me.lblBillDate, Me.XrLabel12, Me.XrLine1, Me.XrLine2, Me.XrLine3})
        Me.XrTableCell50.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell50.Size = New System.Drawing.Size(825, 79)
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.Text = "XrTableCell50"
        '
        'lblCusInfo2
        '
        Me.lblCusInfo2.Location = New System.Drawing.Point(0, 51)
        Me.lblCusInfo2.Name = "lblCusInfo2"
        Me.lblCusInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusInfo2.Size = New System.Drawing.Size(825, 20)
        Me.lblCusInfo2.StylePriority.UseTextAlignment = False
        Me.lblCusInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusInfo1
        '
        Me.lblCusInfo1.Location = New System.Drawing.Point(0, 26)
        Me.lblCusInfo1.Name = "lblCusInfo1"
        Me.lblCusInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusInfo1.Size = New System.Drawing.Size(825, 20)
        Me.lblCusInfo1.StylePriority.UseTextAlignment = False
        Me.lblCusInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblVatNo
        '
        Me.lblVatNo.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblVatNo.Location = New System.Drawing.Point(650, 0)
        Me.lblVatNo.Name = "lblVatNo"
        Me.lblVatNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVatNo.Size = New System.Drawing.Size(175, 25)
        Me.lblVatNo.StylePriority.UseBorders = False
        Me.lblVatNo.StylePriority.UseTextAlignment = False
        Me.lblVatNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Location = New System.Drawing.Point(567, 0)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "VAT REG. NO"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBillDate
        '
        Me.lblBillDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBillDate.Location = New System.Drawing.Point(42, 0)
        Me.lblBillDate.Name = "lblBillDate"
        Me.lblBillDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBillDate.Size = New System.Drawing.Size(225, 20)
        Me.lblBillDate.StylePriority.UseBorders = False
        Me.lblBillDate.StylePriority.UseTextAlignment = False
        Me.lblBillDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel12.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(40, 20)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Date :"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.Location = New System.Drawing.Point(42, 21)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(225, 4)
        Me.XrLine1.StylePriority.UseBorders = False
        '
        'XrLine2
        '
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.Location = New System.Drawing.Point(0, 72)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(825, 4)
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.Location = New System.Drawing.Point(0, 47)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(825, 4)
        '
        'Rbill4Renletra
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportFooter, Me.PageHeader})
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.Version = "8.2"
        CType(Me.tblProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblStore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
