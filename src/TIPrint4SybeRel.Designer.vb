<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TIPrint4SybeRel
	Inherits DevExpress.XtraReports.UI.XtraReport

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSerialNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellItemName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellItemCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEANCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRPTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellStore = New DevExpress.XtraReports.UI.XRLabel
        Me.DateTime = New DevExpress.XtraReports.UI.XRLabel
        Me.TranferOutNo = New DevExpress.XtraReports.UI.XRLabel
        Me.FromStore = New DevExpress.XtraReports.UI.XRLabel
        Me.ToStore = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDate = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTONumber = New DevExpress.XtraReports.UI.XRLabel
        Me.cellFromStore = New DevExpress.XtraReports.UI.XRLabel
        Me.cellToStore = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.tblGroupHeader = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.SerialNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.ItemName = New DevExpress.XtraReports.UI.XRTableCell
        Me.ItemCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.EANCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.QTY = New DevExpress.XtraReports.UI.XRTableCell
        Me.MRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.MRPTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.tblFooter = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAS = New DevExpress.XtraReports.UI.XRLabel
        Me.cellSSOR = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTotalQuantity = New DevExpress.XtraReports.UI.XRLabel
        Me.Total = New DevExpress.XtraReports.UI.XRLabel
        Me.cellTotalMRP = New DevExpress.XtraReports.UI.XRLabel
        Me.UnitDescription = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitDescription = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblGroupHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.Size = New System.Drawing.Size(758, 25)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSerialNumber, Me.cellItemName, Me.cellItemCode, Me.cellEANCode, Me.cellUnitDescription, Me.cellQuantity, Me.cellMRP, Me.cellMRPTotal})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(758, 25)
        '
        'cellSerialNumber
        '
        Me.cellSerialNumber.Location = New System.Drawing.Point(0, 0)
        Me.cellSerialNumber.Name = "cellSerialNumber"
        Me.cellSerialNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSerialNumber.Size = New System.Drawing.Size(42, 25)
        Me.cellSerialNumber.StylePriority.UseTextAlignment = False
        Me.cellSerialNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellItemName
        '
        Me.cellItemName.Location = New System.Drawing.Point(42, 0)
        Me.cellItemName.Name = "cellItemName"
        Me.cellItemName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellItemName.Size = New System.Drawing.Size(258, 25)
        Me.cellItemName.StylePriority.UseTextAlignment = False
        Me.cellItemName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellItemCode
        '
        Me.cellItemCode.Location = New System.Drawing.Point(300, 0)
        Me.cellItemCode.Name = "cellItemCode"
        Me.cellItemCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellItemCode.Size = New System.Drawing.Size(75, 25)
        Me.cellItemCode.StylePriority.UseTextAlignment = False
        Me.cellItemCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellEANCode
        '
        Me.cellEANCode.Location = New System.Drawing.Point(375, 0)
        Me.cellEANCode.Name = "cellEANCode"
        Me.cellEANCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellEANCode.Size = New System.Drawing.Size(100, 25)
        Me.cellEANCode.StylePriority.UseTextAlignment = False
        Me.cellEANCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Location = New System.Drawing.Point(550, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(50, 25)
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Location = New System.Drawing.Point(600, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(66, 25)
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRPTotal
        '
        Me.cellMRPTotal.Location = New System.Drawing.Point(666, 0)
        Me.cellMRPTotal.Name = "cellMRPTotal"
        Me.cellMRPTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRPTotal.Size = New System.Drawing.Size(92, 25)
        Me.cellMRPTotal.StylePriority.UseTextAlignment = False
        Me.cellMRPTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 167
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(758, 167)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tblHeader})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(758, 167)
        '
        'tblHeader
        '
        Me.tblHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel3, Me.cellStore, Me.DateTime, Me.TranferOutNo, Me.FromStore, Me.ToStore, Me.cellDate, Me.cellTONumber, Me.cellFromStore, Me.cellToStore, Me.XrLabel1, Me.XrLabel2})
        Me.tblHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.tblHeader.Size = New System.Drawing.Size(758, 167)
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(100, 142)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = ":"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(100, 92)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = ":"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellStore
        '
        Me.cellStore.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStore.Location = New System.Drawing.Point(0, 0)
        Me.cellStore.Multiline = True
        Me.cellStore.Name = "cellStore"
        Me.cellStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStore.Size = New System.Drawing.Size(758, 67)
        Me.cellStore.StylePriority.UseBorders = False
        Me.cellStore.StylePriority.UseFont = False
        Me.cellStore.StylePriority.UseTextAlignment = False
        Me.cellStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DateTime
        '
        Me.DateTime.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.DateTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(0, 67)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DateTime.Size = New System.Drawing.Size(100, 25)
        Me.DateTime.StylePriority.UseBorders = False
        Me.DateTime.StylePriority.UseFont = False
        Me.DateTime.StylePriority.UseTextAlignment = False
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TranferOutNo
        '
        Me.TranferOutNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.TranferOutNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranferOutNo.Location = New System.Drawing.Point(0, 92)
        Me.TranferOutNo.Name = "TranferOutNo"
        Me.TranferOutNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TranferOutNo.Size = New System.Drawing.Size(100, 25)
        Me.TranferOutNo.StylePriority.UseBorders = False
        Me.TranferOutNo.StylePriority.UseFont = False
        Me.TranferOutNo.StylePriority.UseTextAlignment = False
        Me.TranferOutNo.Text = "Tranfer In No"
        Me.TranferOutNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'FromStore
        '
        Me.FromStore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.FromStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromStore.Location = New System.Drawing.Point(0, 117)
        Me.FromStore.Name = "FromStore"
        Me.FromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.FromStore.Size = New System.Drawing.Size(100, 25)
        Me.FromStore.StylePriority.UseBorders = False
        Me.FromStore.StylePriority.UseFont = False
        Me.FromStore.StylePriority.UseTextAlignment = False
        Me.FromStore.Text = "From"
        Me.FromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ToStore
        '
        Me.ToStore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.ToStore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToStore.Location = New System.Drawing.Point(0, 142)
        Me.ToStore.Name = "ToStore"
        Me.ToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ToStore.Size = New System.Drawing.Size(100, 25)
        Me.ToStore.StylePriority.UseBorders = False
        Me.ToStore.StylePriority.UseFont = False
        Me.ToStore.StylePriority.UseTextAlignment = False
        Me.ToStore.Text = "To"
        Me.ToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDate
        '
        Me.cellDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDate.Location = New System.Drawing.Point(117, 67)
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDate.Size = New System.Drawing.Size(358, 25)
        Me.cellDate.StylePriority.UseBorders = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTONumber
        '
        Me.cellTONumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTONumber.Location = New System.Drawing.Point(117, 92)
        Me.cellTONumber.Name = "cellTONumber"
        Me.cellTONumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTONumber.Size = New System.Drawing.Size(358, 25)
        Me.cellTONumber.StylePriority.UseBorders = False
        Me.cellTONumber.StylePriority.UseTextAlignment = False
        Me.cellTONumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellFromStore
        '
        Me.cellFromStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellFromStore.Location = New System.Drawing.Point(117, 117)
        Me.cellFromStore.Multiline = True
        Me.cellFromStore.Name = "cellFromStore"
        Me.cellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFromStore.Size = New System.Drawing.Size(358, 25)
        Me.cellFromStore.StylePriority.UseBorders = False
        Me.cellFromStore.StylePriority.UseTextAlignment = False
        Me.cellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellToStore
        '
        Me.cellToStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellToStore.Location = New System.Drawing.Point(117, 142)
        Me.cellToStore.Name = "cellToStore"
        Me.cellToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellToStore.Size = New System.Drawing.Size(358, 25)
        Me.cellToStore.StylePriority.UseBorders = False
        Me.cellToStore.StylePriority.UseTextAlignment = False
        Me.cellToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(100, 117)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = ":"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(100, 67)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(17, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = ":"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblGroupHeader})
        Me.GroupHeader1.Height = 33
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'tblGroupHeader
        '
        Me.tblGroupHeader.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.tblGroupHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblGroupHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblGroupHeader.Name = "tblGroupHeader"
        Me.tblGroupHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.tblGroupHeader.Size = New System.Drawing.Size(758, 33)
        Me.tblGroupHeader.StylePriority.UseBorderColor = False
        Me.tblGroupHeader.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SerialNumber, Me.ItemName, Me.ItemCode, Me.EANCode, Me.UnitDescription, Me.QTY, Me.MRP, Me.MRPTotal})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(758, 33)
        '
        'SerialNumber
        '
        Me.SerialNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumber.Location = New System.Drawing.Point(0, 0)
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SerialNumber.Size = New System.Drawing.Size(42, 33)
        Me.SerialNumber.StylePriority.UseFont = False
        Me.SerialNumber.StylePriority.UseTextAlignment = False
        Me.SerialNumber.Text = "Sl.No"
        Me.SerialNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ItemName
        '
        Me.ItemName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemName.Location = New System.Drawing.Point(42, 0)
        Me.ItemName.Name = "ItemName"
        Me.ItemName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ItemName.Size = New System.Drawing.Size(258, 33)
        Me.ItemName.StylePriority.UseFont = False
        Me.ItemName.StylePriority.UseTextAlignment = False
        Me.ItemName.Text = "Item Name"
        Me.ItemName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ItemCode
        '
        Me.ItemCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCode.Location = New System.Drawing.Point(300, 0)
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ItemCode.Size = New System.Drawing.Size(75, 33)
        Me.ItemCode.StylePriority.UseFont = False
        Me.ItemCode.StylePriority.UseTextAlignment = False
        Me.ItemCode.Text = "Item Code"
        Me.ItemCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'EANCode
        '
        Me.EANCode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EANCode.Location = New System.Drawing.Point(375, 0)
        Me.EANCode.Name = "EANCode"
        Me.EANCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.EANCode.Size = New System.Drawing.Size(100, 33)
        Me.EANCode.StylePriority.UseFont = False
        Me.EANCode.StylePriority.UseTextAlignment = False
        Me.EANCode.Text = "EAN Code"
        Me.EANCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'QTY
        '
        Me.QTY.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTY.Location = New System.Drawing.Point(550, 0)
        Me.QTY.Name = "QTY"
        Me.QTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.QTY.Size = New System.Drawing.Size(50, 33)
        Me.QTY.StylePriority.UseFont = False
        Me.QTY.StylePriority.UseTextAlignment = False
        Me.QTY.Text = "QTY"
        Me.QTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MRP
        '
        Me.MRP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRP.Location = New System.Drawing.Point(600, 0)
        Me.MRP.Name = "MRP"
        Me.MRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MRP.Size = New System.Drawing.Size(66, 33)
        Me.MRP.StylePriority.UseFont = False
        Me.MRP.StylePriority.UseTextAlignment = False
        Me.MRP.Text = "MRP"
        Me.MRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'MRPTotal
        '
        Me.MRPTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRPTotal.Location = New System.Drawing.Point(666, 0)
        Me.MRPTotal.Name = "MRPTotal"
        Me.MRPTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MRPTotal.Size = New System.Drawing.Size(92, 33)
        Me.MRPTotal.StylePriority.UseFont = False
        Me.MRPTotal.StylePriority.UseTextAlignment = False
        Me.MRPTotal.Text = "MRP Total"
        Me.MRPTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Height = 169
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.Size = New System.Drawing.Size(758, 158)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tblFooter})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(758, 158)
        '
        'tblFooter
        '
        Me.tblFooter.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellAS, Me.cellSSOR, Me.cellTotalQuantity, Me.Total, Me.cellTotalMRP})
        Me.tblFooter.Location = New System.Drawing.Point(0, 0)
        Me.tblFooter.Name = "tblFooter"
        Me.tblFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.tblFooter.Size = New System.Drawing.Size(758, 158)
        Me.tblFooter.StylePriority.UseBorders = False
        '
        'cellAS
        '
        Me.cellAS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellAS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAS.Location = New System.Drawing.Point(17, 117)
        Me.cellAS.Name = "cellAS"
        Me.cellAS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAS.Size = New System.Drawing.Size(150, 25)
        Me.cellAS.StylePriority.UseBorders = False
        Me.cellAS.StylePriority.UseFont = False
        Me.cellAS.StylePriority.UseTextAlignment = False
        Me.cellAS.Text = "Authorized Signatory"
        Me.cellAS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellSSOR
        '
        Me.cellSSOR.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellSSOR.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSSOR.Location = New System.Drawing.Point(467, 117)
        Me.cellSSOR.Name = "cellSSOR"
        Me.cellSSOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSSOR.Size = New System.Drawing.Size(275, 25)
        Me.cellSSOR.StylePriority.UseBorders = False
        Me.cellSSOR.StylePriority.UseFont = False
        Me.cellSSOR.StylePriority.UseTextAlignment = False
        Me.cellSSOR.Text = "Seal & Signature of receiving authority"
        Me.cellSSOR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellTotalQuantity
        '
        Me.cellTotalQuantity.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTotalQuantity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQuantity.Location = New System.Drawing.Point(550, 0)
        Me.cellTotalQuantity.Name = "cellTotalQuantity"
        Me.cellTotalQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQuantity.Size = New System.Drawing.Size(50, 25)
        Me.cellTotalQuantity.StylePriority.UseBorders = False
        Me.cellTotalQuantity.StylePriority.UseFont = False
        Me.cellTotalQuantity.StylePriority.UseTextAlignment = False
        Me.cellTotalQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Total
        '
        Me.Total.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.Location = New System.Drawing.Point(433, 0)
        Me.Total.Name = "Total"
        Me.Total.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Total.Size = New System.Drawing.Size(117, 25)
        Me.Total.StylePriority.UseBorders = False
        Me.Total.StylePriority.UseFont = False
        Me.Total.StylePriority.UseTextAlignment = False
        Me.Total.Text = "Total : "
        Me.Total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalMRP
        '
        Me.cellTotalMRP.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTotalMRP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalMRP.Location = New System.Drawing.Point(658, 0)
        Me.cellTotalMRP.Name = "cellTotalMRP"
        Me.cellTotalMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalMRP.Size = New System.Drawing.Size(100, 25)
        Me.cellTotalMRP.StylePriority.UseBorders = False
        Me.cellTotalMRP.StylePriority.UseFont = False
        Me.cellTotalMRP.StylePriority.UseTextAlignment = False
        Me.cellTotalMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'UnitDescription
        '
        Me.UnitDescription.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitDescription.Location = New System.Drawing.Point(475, 0)
        Me.UnitDescription.Name = "UnitDescription"
        Me.UnitDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.UnitDescription.Size = New System.Drawing.Size(75, 33)
        Me.UnitDescription.StylePriority.UseFont = False
        Me.UnitDescription.StylePriority.UseTextAlignment = False
        Me.UnitDescription.Text = "Unit Desc."
        Me.UnitDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellUnitDescription
        '
        Me.cellUnitDescription.Location = New System.Drawing.Point(475, 0)
        Me.cellUnitDescription.Name = "cellUnitDescription"
        Me.cellUnitDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitDescription.Size = New System.Drawing.Size(75, 25)
        Me.cellUnitDescription.StylePriority.UseTextAlignment = False
        Me.cellUnitDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TIPrint4SybeRel
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Margins = New System.Drawing.Printing.Margins(80, 0, 60, 30)
        Me.Version = "8.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblGroupHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TranferOutNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DateTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTONumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblGroupHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents SerialNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ItemName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ItemCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents EANCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents QTY As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSerialNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellItemName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellItemCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEANCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tblFooter As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSSOR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellMRPTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MRPTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Total As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalQuantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalMRP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellUnitDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents UnitDescription As DevExpress.XtraReports.UI.XRTableCell
End Class
