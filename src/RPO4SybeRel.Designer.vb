<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RPO4SybeRel
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Designer
    'It can be modified using the Visual Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.cellTin = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPhone = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAdd3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAdd2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAdd1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.HrStoreName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupplierCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupplierAdd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupplierPhone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupplierVATTIN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPONo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPODate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuoRef = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLalSetupName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTeamsAndConditions = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.SNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PCodePName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.EANCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Qty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BasicCost = New DevExpress.XtraReports.UI.XRTableCell()
        Me.VATPercentage = New DevExpress.XtraReports.UI.XRTableCell()
        Me.VATValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DisPer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DisVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.FreeStock = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TotAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPCodePName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEANCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMrp = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPurchasePrice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVATPer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVATVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDisPer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDisVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFreeStk = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTotGrand = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalVat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.Height = 136
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page No {0} of  {1} "
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(166, 17)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTin, Me.cellPhone, Me.cellAdd3, Me.cellAdd2, Me.cellAdd1, Me.XrLabel4, Me.XrLabel2, Me.HrStoreName, Me.cellTitle, Me.XrTable1, Me.XrTable2})
        Me.ReportHeader.Height = 319
        Me.ReportHeader.Name = "ReportHeader"
        '
        'cellTin
        '
        Me.cellTin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTin.Location = New System.Drawing.Point(185, 74)
        Me.cellTin.Name = "cellTin"
        Me.cellTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTin.Size = New System.Drawing.Size(304, 15)
        Me.cellTin.StylePriority.UseFont = False
        Me.cellTin.StylePriority.UseTextAlignment = False
        Me.cellTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPhone
        '
        Me.cellPhone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPhone.Location = New System.Drawing.Point(185, 59)
        Me.cellPhone.Name = "cellPhone"
        Me.cellPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPhone.Size = New System.Drawing.Size(304, 15)
        Me.cellPhone.StylePriority.UseFont = False
        Me.cellPhone.StylePriority.UseTextAlignment = False
        Me.cellPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAdd3
        '
        Me.cellAdd3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAdd3.Location = New System.Drawing.Point(185, 44)
        Me.cellAdd3.Name = "cellAdd3"
        Me.cellAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAdd3.Size = New System.Drawing.Size(304, 15)
        Me.cellAdd3.StylePriority.UseFont = False
        Me.cellAdd3.StylePriority.UseTextAlignment = False
        Me.cellAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAdd2
        '
        Me.cellAdd2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAdd2.Location = New System.Drawing.Point(185, 29)
        Me.cellAdd2.Name = "cellAdd2"
        Me.cellAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAdd2.Size = New System.Drawing.Size(304, 15)
        Me.cellAdd2.StylePriority.UseFont = False
        Me.cellAdd2.StylePriority.UseTextAlignment = False
        Me.cellAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAdd1
        '
        Me.cellAdd1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAdd1.Location = New System.Drawing.Point(186, 14)
        Me.cellAdd1.Name = "cellAdd1"
        Me.cellAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAdd1.Size = New System.Drawing.Size(304, 15)
        Me.cellAdd1.StylePriority.UseFont = False
        Me.cellAdd1.StylePriority.UseTextAlignment = False
        Me.cellAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(0, 292)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(701, 19)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Please supply following item (s) as per terms and conditions mentioned in the end" & _
            "."
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(0, 253)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(701, 22)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Dear Sir / Madam,"
        '
        'HrStoreName
        '
        Me.HrStoreName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HrStoreName.Location = New System.Drawing.Point(158, 0)
        Me.HrStoreName.Name = "HrStoreName"
        Me.HrStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HrStoreName.Size = New System.Drawing.Size(367, 14)
        Me.HrStoreName.StylePriority.UseFont = False
        Me.HrStoreName.StylePriority.UseTextAlignment = False
        Me.HrStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'cellTitle
        '
        Me.cellTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTitle.Location = New System.Drawing.Point(183, 89)
        Me.cellTitle.Name = "cellTitle"
        Me.cellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTitle.Size = New System.Drawing.Size(311, 15)
        Me.cellTitle.StylePriority.UseFont = False
        Me.cellTitle.StylePriority.UseTextAlignment = False
        Me.cellTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 105)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow1, Me.XrTableRow3, Me.XrTableRow4})
        Me.XrTable1.Size = New System.Drawing.Size(358, 126)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell1, Me.cellSupplierCode})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(358, 18)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(108, 18)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.Text = "Vender Name"
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(108, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(15, 18)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = " :"
        '
        'cellSupplierCode
        '
        Me.cellSupplierCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSupplierCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupplierCode.Location = New System.Drawing.Point(123, 0)
        Me.cellSupplierCode.Name = "cellSupplierCode"
        Me.cellSupplierCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupplierCode.Size = New System.Drawing.Size(235, 18)
        Me.cellSupplierCode.StylePriority.UseBorders = False
        Me.cellSupplierCode.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell2, Me.cellSupplierAdd})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(358, 72)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(108, 72)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = "Vendor Address"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Location = New System.Drawing.Point(108, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(15, 72)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = " :"
        '
        'cellSupplierAdd
        '
        Me.cellSupplierAdd.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellSupplierAdd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupplierAdd.Location = New System.Drawing.Point(123, 0)
        Me.cellSupplierAdd.Name = "cellSupplierAdd"
        Me.cellSupplierAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupplierAdd.Size = New System.Drawing.Size(235, 72)
        Me.cellSupplierAdd.StylePriority.UseBorders = False
        Me.cellSupplierAdd.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell6, Me.cellSupplierPhone})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(358, 19)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(108, 19)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "Phone"
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(108, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(15, 19)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = " :"
        '
        'cellSupplierPhone
        '
        Me.cellSupplierPhone.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellSupplierPhone.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupplierPhone.Location = New System.Drawing.Point(123, 0)
        Me.cellSupplierPhone.Name = "cellSupplierPhone"
        Me.cellSupplierPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupplierPhone.Size = New System.Drawing.Size(235, 19)
        Me.cellSupplierPhone.StylePriority.UseBorders = False
        Me.cellSupplierPhone.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.cellSupplierVATTIN})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(358, 17)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(108, 17)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "VAT / TIN"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Location = New System.Drawing.Point(108, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(15, 17)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.Text = " :"
        '
        'cellSupplierVATTIN
        '
        Me.cellSupplierVATTIN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSupplierVATTIN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupplierVATTIN.Location = New System.Drawing.Point(123, 0)
        Me.cellSupplierVATTIN.Name = "cellSupplierVATTIN"
        Me.cellSupplierVATTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupplierVATTIN.Size = New System.Drawing.Size(235, 17)
        Me.cellSupplierVATTIN.StylePriority.UseBorders = False
        Me.cellSupplierVATTIN.StylePriority.UseFont = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Location = New System.Drawing.Point(358, 105)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable2.Size = New System.Drawing.Size(344, 128)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10, Me.cellPONo})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(344, 18)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(134, 18)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Purchase Order No"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(134, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(15, 18)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = " :"
        '
        'cellPONo
        '
        Me.cellPONo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellPONo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPONo.Location = New System.Drawing.Point(149, 0)
        Me.cellPONo.Name = "cellPONo"
        Me.cellPONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPONo.Size = New System.Drawing.Size(195, 18)
        Me.cellPONo.StylePriority.UseBorders = False
        Me.cellPONo.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12, Me.cellPODate})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(344, 18)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(134, 18)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "PO Date"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Location = New System.Drawing.Point(134, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(15, 18)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.Text = " :"
        '
        'cellPODate
        '
        Me.cellPODate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellPODate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPODate.Location = New System.Drawing.Point(149, 0)
        Me.cellPODate.Name = "cellPODate"
        Me.cellPODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPODate.Size = New System.Drawing.Size(195, 18)
        Me.cellPODate.StylePriority.UseBorders = False
        Me.cellPODate.StylePriority.UseFont = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.cellQuoRef})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(344, 92)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(134, 92)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = "Quotation Ref"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(134, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(15, 92)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Text = " :"
        '
        'cellQuoRef
        '
        Me.cellQuoRef.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQuoRef.Location = New System.Drawing.Point(149, 0)
        Me.cellQuoRef.Name = "cellQuoRef"
        Me.cellQuoRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuoRef.Size = New System.Drawing.Size(195, 92)
        Me.cellQuoRef.StylePriority.UseFont = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLalSetupName, Me.cellTeamsAndConditions, Me.XrLabel3})
        Me.ReportFooter.Height = 225
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(0, 207)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(150, 12)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Authorized Signatory"
        '
        'XrLalSetupName
        '
        Me.XrLalSetupName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLalSetupName.Location = New System.Drawing.Point(0, 156)
        Me.XrLalSetupName.Name = "XrLalSetupName"
        Me.XrLalSetupName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLalSetupName.Size = New System.Drawing.Size(194, 14)
        Me.XrLalSetupName.StylePriority.UseFont = False
        '
        'cellTeamsAndConditions
        '
        Me.cellTeamsAndConditions.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTeamsAndConditions.Location = New System.Drawing.Point(30, 32)
        Me.cellTeamsAndConditions.Multiline = True
        Me.cellTeamsAndConditions.Name = "cellTeamsAndConditions"
        Me.cellTeamsAndConditions.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTeamsAndConditions.Size = New System.Drawing.Size(671, 115)
        Me.cellTeamsAndConditions.StylePriority.UseFont = False
        Me.cellTeamsAndConditions.StylePriority.UseTextAlignment = False
        Me.cellTeamsAndConditions.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(0, 20)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(150, 12)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Terms & Conditions:"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 34
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable3.Size = New System.Drawing.Size(702, 34)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SNo, Me.PCodePName, Me.EANCode, Me.Qty, Me.MRP, Me.BasicCost, Me.VATPercentage, Me.VATValue, Me.DisPer, Me.DisVal, Me.FreeStock, Me.TotAmt})
        Me.XrTableRow9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(702, 34)
        Me.XrTableRow9.StylePriority.UseBorders = False
        Me.XrTableRow9.StylePriority.UseFont = False
        Me.XrTableRow9.StylePriority.UseTextAlignment = False
        Me.XrTableRow9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SNo
        '
        Me.SNo.Location = New System.Drawing.Point(0, 0)
        Me.SNo.Name = "SNo"
        Me.SNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SNo.Size = New System.Drawing.Size(36, 34)
        Me.SNo.Text = "S.No"
        '
        'PCodePName
        '
        Me.PCodePName.Location = New System.Drawing.Point(36, 0)
        Me.PCodePName.Name = "PCodePName"
        Me.PCodePName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PCodePName.Size = New System.Drawing.Size(153, 34)
        Me.PCodePName.Text = "Item Code & Description"
        '
        'EANCode
        '
        Me.EANCode.Location = New System.Drawing.Point(189, 0)
        Me.EANCode.Name = "EANCode"
        Me.EANCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.EANCode.Size = New System.Drawing.Size(79, 34)
        Me.EANCode.Text = "EAN Code"
        '
        'Qty
        '
        Me.Qty.Location = New System.Drawing.Point(268, 0)
        Me.Qty.Name = "Qty"
        Me.Qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Qty.Size = New System.Drawing.Size(28, 34)
        Me.Qty.Text = "Qty"
        '
        'MRP
        '
        Me.MRP.Location = New System.Drawing.Point(296, 0)
        Me.MRP.Name = "MRP"
        Me.MRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MRP.Size = New System.Drawing.Size(39, 34)
        Me.MRP.Text = "MRP"
        '
        'BasicCost
        '
        Me.BasicCost.Location = New System.Drawing.Point(335, 0)
        Me.BasicCost.Name = "BasicCost"
        Me.BasicCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BasicCost.Size = New System.Drawing.Size(45, 34)
        Me.BasicCost.Text = "Basic Cost"
        '
        'VATPercentage
        '
        Me.VATPercentage.Location = New System.Drawing.Point(380, 0)
        Me.VATPercentage.Name = "VATPercentage"
        Me.VATPercentage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.VATPercentage.Size = New System.Drawing.Size(50, 34)
        Me.VATPercentage.Text = "VAT %"
        '
        'VATValue
        '
        Me.VATValue.Location = New System.Drawing.Point(430, 0)
        Me.VATValue.Name = "VATValue"
        Me.VATValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.VATValue.Size = New System.Drawing.Size(48, 34)
        Me.VATValue.Text = "VAT Value"
        '
        'DisPer
        '
        Me.DisPer.Location = New System.Drawing.Point(478, 0)
        Me.DisPer.Name = "DisPer"
        Me.DisPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DisPer.Size = New System.Drawing.Size(61, 34)
        Me.DisPer.Text = "Discount %"
        '
        'DisVal
        '
        Me.DisVal.Location = New System.Drawing.Point(539, 0)
        Me.DisVal.Name = "DisVal"
        Me.DisVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DisVal.Size = New System.Drawing.Size(61, 34)
        Me.DisVal.Text = "Discount Value"
        '
        'FreeStock
        '
        Me.FreeStock.Location = New System.Drawing.Point(600, 0)
        Me.FreeStock.Name = "FreeStock"
        Me.FreeStock.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.FreeStock.Size = New System.Drawing.Size(33, 34)
        Me.FreeStock.Text = "Free Stk"
        '
        'TotAmt
        '
        Me.TotAmt.Location = New System.Drawing.Point(633, 0)
        Me.TotAmt.Name = "TotAmt"
        Me.TotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotAmt.Size = New System.Drawing.Size(69, 34)
        Me.TotAmt.Text = "Gross Amount"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail1.Height = 27
        Me.Detail1.Name = "Detail1"
        '
        'XrTable4
        '
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable4.Size = New System.Drawing.Size(702, 27)
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellPCodePName, Me.cellEANCode, Me.cellQty, Me.cellMrp, Me.cellPurchasePrice, Me.cellVATPer, Me.cellVATVal, Me.cellDisPer, Me.cellDisVal, Me.cellFreeStk, Me.cellTotAmt})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(702, 27)
        Me.XrTableRow10.StylePriority.UseBorders = False
        '
        'cellSNo
        '
        Me.cellSNo.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(36, 27)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.Text = "cellSNo"
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPCodePName
        '
        Me.cellPCodePName.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellPCodePName.Location = New System.Drawing.Point(36, 0)
        Me.cellPCodePName.Name = "cellPCodePName"
        Me.cellPCodePName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPCodePName.Size = New System.Drawing.Size(153, 27)
        Me.cellPCodePName.StylePriority.UseBorders = False
        Me.cellPCodePName.StylePriority.UseTextAlignment = False
        Me.cellPCodePName.Text = "cellPCodePName"
        Me.cellPCodePName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellEANCode
        '
        Me.cellEANCode.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellEANCode.Location = New System.Drawing.Point(189, 0)
        Me.cellEANCode.Name = "cellEANCode"
        Me.cellEANCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellEANCode.Size = New System.Drawing.Size(79, 27)
        Me.cellEANCode.StylePriority.UseBorders = False
        Me.cellEANCode.StylePriority.UseTextAlignment = False
        Me.cellEANCode.Text = "cellEANCode"
        Me.cellEANCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQty
        '
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellQty.Location = New System.Drawing.Point(268, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(28, 27)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.Text = "cellQty"
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMrp
        '
        Me.cellMrp.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellMrp.Location = New System.Drawing.Point(296, 0)
        Me.cellMrp.Name = "cellMrp"
        Me.cellMrp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMrp.Size = New System.Drawing.Size(39, 27)
        Me.cellMrp.StylePriority.UseBorders = False
        Me.cellMrp.StylePriority.UseTextAlignment = False
        Me.cellMrp.Text = "cellMrp"
        Me.cellMrp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPurchasePrice
        '
        Me.cellPurchasePrice.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellPurchasePrice.Location = New System.Drawing.Point(335, 0)
        Me.cellPurchasePrice.Name = "cellPurchasePrice"
        Me.cellPurchasePrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPurchasePrice.Size = New System.Drawing.Size(45, 27)
        Me.cellPurchasePrice.StylePriority.UseBorders = False
        Me.cellPurchasePrice.StylePriority.UseTextAlignment = False
        Me.cellPurchasePrice.Text = "cellPurchasePrice"
        Me.cellPurchasePrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVATPer
        '
        Me.cellVATPer.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVATPer.Location = New System.Drawing.Point(380, 0)
        Me.cellVATPer.Name = "cellVATPer"
        Me.cellVATPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVATPer.Size = New System.Drawing.Size(50, 27)
        Me.cellVATPer.StylePriority.UseBorders = False
        Me.cellVATPer.StylePriority.UseTextAlignment = False
        Me.cellVATPer.Text = "cellVATPer"
        Me.cellVATPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellVATVal
        '
        Me.cellVATVal.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVATVal.Location = New System.Drawing.Point(430, 0)
        Me.cellVATVal.Name = "cellVATVal"
        Me.cellVATVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVATVal.Size = New System.Drawing.Size(48, 27)
        Me.cellVATVal.StylePriority.UseBorders = False
        Me.cellVATVal.StylePriority.UseTextAlignment = False
        Me.cellVATVal.Text = "cellVATVal"
        Me.cellVATVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDisPer
        '
        Me.cellDisPer.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDisPer.Location = New System.Drawing.Point(478, 0)
        Me.cellDisPer.Name = "cellDisPer"
        Me.cellDisPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisPer.Size = New System.Drawing.Size(61, 27)
        Me.cellDisPer.StylePriority.UseBorders = False
        Me.cellDisPer.StylePriority.UseTextAlignment = False
        Me.cellDisPer.Text = "cellDisPer"
        Me.cellDisPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDisVal
        '
        Me.cellDisVal.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDisVal.Location = New System.Drawing.Point(539, 0)
        Me.cellDisVal.Name = "cellDisVal"
        Me.cellDisVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisVal.Size = New System.Drawing.Size(61, 27)
        Me.cellDisVal.StylePriority.UseBorders = False
        Me.cellDisVal.StylePriority.UseTextAlignment = False
        Me.cellDisVal.Text = "cellDisVal"
        Me.cellDisVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellFreeStk
        '
        Me.cellFreeStk.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellFreeStk.Location = New System.Drawing.Point(600, 0)
        Me.cellFreeStk.Name = "cellFreeStk"
        Me.cellFreeStk.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFreeStk.Size = New System.Drawing.Size(33, 27)
        Me.cellFreeStk.StylePriority.UseBorders = False
        Me.cellFreeStk.StylePriority.UseTextAlignment = False
        Me.cellFreeStk.Text = "cellFreeStk"
        Me.cellFreeStk.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotAmt
        '
        Me.cellTotAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTotAmt.Location = New System.Drawing.Point(633, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(69, 27)
        Me.cellTotAmt.StylePriority.UseBorders = False
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.Text = "cellTotAmt"
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.XrTable5})
        Me.GroupFooter1.Height = 86
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(478, 25)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable6.Size = New System.Drawing.Size(224, 12)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.CellTotGrand})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(224, 12)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(110, 12)
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Grand Total"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellTotGrand
        '
        Me.CellTotGrand.Location = New System.Drawing.Point(110, 0)
        Me.CellTotGrand.Name = "CellTotGrand"
        Me.CellTotGrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotGrand.Size = New System.Drawing.Size(114, 12)
        Me.CellTotGrand.StylePriority.UseTextAlignment = False
        Me.CellTotGrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable5.Size = New System.Drawing.Size(702, 25)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.cellTotalQty, Me.XrTableCell17, Me.cellTotalVat, Me.XrTableCell16, Me.cellTotalAmount})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(702, 25)
        Me.XrTableRow8.StylePriority.UseBorders = False
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(255, 25)
        '
        'cellTotalQty
        '
        Me.cellTotalQty.Location = New System.Drawing.Point(255, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(41, 25)
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(296, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(112, 25)
        '
        'cellTotalVat
        '
        Me.cellTotalVat.Location = New System.Drawing.Point(408, 0)
        Me.cellTotalVat.Name = "cellTotalVat"
        Me.cellTotalVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalVat.Size = New System.Drawing.Size(71, 25)
        Me.cellTotalVat.StylePriority.UseTextAlignment = False
        Me.cellTotalVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(479, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(154, 25)
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Location = New System.Drawing.Point(633, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(69, 25)
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RPO4SybeRel
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter, Me.GroupHeader1, Me.DetailReport, Me.GroupFooter1})
        Me.Margins = New System.Drawing.Printing.Margins(100, 48, 100, 100)
        Me.Version = "8.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents HrStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupplierCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupplierAdd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPONo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPODate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuoRef As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSupplierPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSupplierVATTIN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLalSetupName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTeamsAndConditions As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents SNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PCodePName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents EANCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Qty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BasicCost As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents VATPercentage As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents VATValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DisPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DisVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents FreeStock As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPCodePName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEANCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMrp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPurchasePrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVATPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVATVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDisPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDisVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFreeStk As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellAdd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAdd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAdd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalVat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotGrand As DevExpress.XtraReports.UI.XRTableCell
End Class
