<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraVentaContado
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        DataSet1 = New DataSet()
        DataTable1 = New DataTable()
        DataColumn1 = New DataColumn()
        DataColumn2 = New DataColumn()
        DataColumn3 = New DataColumn()
        DataColumn4 = New DataColumn()
        DataColumn5 = New DataColumn()
        DataColumn6 = New DataColumn()
        DataColumn7 = New DataColumn()
        DataColumn8 = New DataColumn()
        DataColumn9 = New DataColumn()
        DataColumn10 = New DataColumn()
        DataColumn11 = New DataColumn()
        DataColumn12 = New DataColumn()
        DataColumn13 = New DataColumn()
        DataColumn14 = New DataColumn()
        CType(XrTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(XrTable2, ComponentModel.ISupportInitialize).BeginInit()
        CType(DataSet1, ComponentModel.ISupportInitialize).BeginInit()
        CType(DataTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' TopMargin
        ' 
        TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel1, XrPictureBox1})
        TopMargin.HeightF = 116.6667F
        TopMargin.Name = "TopMargin"
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 22F, DevExpress.Drawing.DXFontStyle.Bold Or DevExpress.Drawing.DXFontStyle.Underline)
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(110F, 76.99999F)
        XrLabel1.Multiline = True
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel1.SizeF = New SizeF(312.6667F, 39.66667F)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "Cuentas por Cobrar"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrPictureBox1
        ' 
        XrPictureBox1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "ImageSource", "[Imagen]")})
        XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(873.8334F, 0F)
        XrPictureBox1.Name = "XrPictureBox1"
        XrPictureBox1.SizeF = New SizeF(189.1667F, 116.6667F)
        XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        ' 
        ' BottomMargin
        ' 
        BottomMargin.HeightF = 26.66667F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Visible = False
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable1})
        Detail.FillEmptySpace = True
        Detail.HeightF = 19.16667F
        Detail.Name = "Detail"
        ' 
        ' XrTable1
        ' 
        XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(10F, 0F)
        XrTable1.Name = "XrTable1"
        XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96F)
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        XrTable1.SizeF = New SizeF(1063F, 19.16667F)
        XrTable1.StylePriority.UseBorders = False
        ' 
        ' XrTableRow1
        ' 
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1, XrTableCell2, XrTableCell3, XrTableCell4, XrTableCell5, XrTableCell6, XrTableCell7, XrTableCell8, XrTableCell9, XrTableCell10, XrTableCell11})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1.0R
        ' 
        ' XrTableCell1
        ' 
        XrTableCell1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DataSource.CurrentRowIndex] + 1" & ControlChars.Lf)})
        XrTableCell1.Multiline = True
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.StylePriority.UseTextAlignment = False
        XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell1.Weight = 0.30150513456098793R
        ' 
        ' XrTableCell2
        ' 
        XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Factura]")})
        XrTableCell2.Multiline = True
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.StylePriority.UseTextAlignment = False
        XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell2.Weight = 1.483536954432978R
        ' 
        ' XrTableCell3
        ' 
        XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Vendedor]")})
        XrTableCell3.Multiline = True
        XrTableCell3.Name = "XrTableCell3"
        XrTableCell3.StylePriority.UseTextAlignment = False
        XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell3.Weight = 1.1373474537373038R
        ' 
        ' XrTableCell4
        ' 
        XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Cliente]")})
        XrTableCell4.Multiline = True
        XrTableCell4.Name = "XrTableCell4"
        XrTableCell4.StylePriority.UseTextAlignment = False
        XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrTableCell4.Weight = 2.0434304109072747R
        ' 
        ' XrTableCell5
        ' 
        XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FechaFact]")})
        XrTableCell5.Multiline = True
        XrTableCell5.Name = "XrTableCell5"
        XrTableCell5.StylePriority.UseTextAlignment = False
        XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell5.TextFormatString = "{0:d/M/yy}"
        XrTableCell5.Weight = 0.6205713697345552R
        ' 
        ' XrTableCell6
        ' 
        XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Estatus]")})
        XrTableCell6.Multiline = True
        XrTableCell6.Name = "XrTableCell6"
        XrTableCell6.StylePriority.UseTextAlignment = False
        XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell6.Weight = 0.8792722097344816R
        ' 
        ' XrTableCell7
        ' 
        XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Subtotal]")})
        XrTableCell7.Multiline = True
        XrTableCell7.Name = "XrTableCell7"
        XrTableCell7.StylePriority.UseTextAlignment = False
        XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell7.Weight = 0.9396363811905611R
        ' 
        ' XrTableCell8
        ' 
        XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[IVA]")})
        XrTableCell8.Multiline = True
        XrTableCell8.Name = "XrTableCell8"
        XrTableCell8.StylePriority.UseTextAlignment = False
        XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell8.Weight = 0.7844153087540606R
        ' 
        ' XrTableCell9
        ' 
        XrTableCell9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Total]")})
        XrTableCell9.Multiline = True
        XrTableCell9.Name = "XrTableCell9"
        XrTableCell9.StylePriority.UseTextAlignment = False
        XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell9.Weight = 0.9482595635716465R
        ' 
        ' XrTableCell10
        ' 
        XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Abono]")})
        XrTableCell10.Multiline = True
        XrTableCell10.Name = "XrTableCell10"
        XrTableCell10.StylePriority.UseTextAlignment = False
        XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell10.Weight = 0.9827529246921486R
        ' 
        ' XrTableCell11
        ' 
        XrTableCell11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Saldo]")})
        XrTableCell11.Multiline = True
        XrTableCell11.Name = "XrTableCell11"
        XrTableCell11.StylePriority.UseTextAlignment = False
        XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell11.Weight = 0.8792722886840016R
        ' 
        ' PageHeader
        ' 
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable2, XrLabel8, XrLabel7, XrLabel6, XrLabel4, XrLabel3, XrLabel2})
        PageHeader.HeightF = 138.3333F
        PageHeader.Name = "PageHeader"
        ' 
        ' XrTable2
        ' 
        XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(10F, 118.3333F)
        XrTable2.Name = "XrTable2"
        XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96F)
        XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow2})
        XrTable2.SizeF = New SizeF(1063F, 19.99999F)
        ' 
        ' XrTableRow2
        ' 
        XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell12, XrTableCell13, XrTableCell14, XrTableCell15, XrTableCell16, XrTableCell17, XrTableCell18, XrTableCell19, XrTableCell20, XrTableCell21, XrTableCell22})
        XrTableRow2.Name = "XrTableRow2"
        XrTableRow2.Weight = 1.0R
        ' 
        ' XrTableCell12
        ' 
        XrTableCell12.Multiline = True
        XrTableCell12.Name = "XrTableCell12"
        XrTableCell12.StylePriority.UseTextAlignment = False
        XrTableCell12.Text = "No."
        XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell12.Weight = 0.3015051345609877R
        ' 
        ' XrTableCell13
        ' 
        XrTableCell13.Multiline = True
        XrTableCell13.Name = "XrTableCell13"
        XrTableCell13.StylePriority.UseTextAlignment = False
        XrTableCell13.Text = "Factura #"
        XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell13.Weight = 1.4835369544329784R
        ' 
        ' XrTableCell14
        ' 
        XrTableCell14.Multiline = True
        XrTableCell14.Name = "XrTableCell14"
        XrTableCell14.StylePriority.UseTextAlignment = False
        XrTableCell14.Text = "Vendedor"
        XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell14.Weight = 1.1373472958382638R
        ' 
        ' XrTableCell15
        ' 
        XrTableCell15.Multiline = True
        XrTableCell15.Name = "XrTableCell15"
        XrTableCell15.StylePriority.UseTextAlignment = False
        XrTableCell15.Text = "Cliente"
        XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell15.Weight = 2.0434304109072756R
        ' 
        ' XrTableCell16
        ' 
        XrTableCell16.Multiline = True
        XrTableCell16.Name = "XrTableCell16"
        XrTableCell16.StylePriority.UseTextAlignment = False
        XrTableCell16.Text = "Fecha Fact"
        XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell16.Weight = 0.6205722381792759R
        ' 
        ' XrTableCell17
        ' 
        XrTableCell17.Multiline = True
        XrTableCell17.Name = "XrTableCell17"
        XrTableCell17.StylePriority.UseTextAlignment = False
        XrTableCell17.Text = "Estado"
        XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell17.Weight = 0.8792721307849614R
        ' 
        ' XrTableCell18
        ' 
        XrTableCell18.Multiline = True
        XrTableCell18.Name = "XrTableCell18"
        XrTableCell18.StylePriority.UseTextAlignment = False
        XrTableCell18.Text = "Subtotal"
        XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell18.Weight = 0.9396357495944005R
        ' 
        ' XrTableCell19
        ' 
        XrTableCell19.Multiline = True
        XrTableCell19.Name = "XrTableCell19"
        XrTableCell19.StylePriority.UseTextAlignment = False
        XrTableCell19.Text = "IVA"
        XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell19.Weight = 0.7844146771578999R
        ' 
        ' XrTableCell20
        ' 
        XrTableCell20.Multiline = True
        XrTableCell20.Name = "XrTableCell20"
        XrTableCell20.StylePriority.UseTextAlignment = False
        XrTableCell20.Text = "Total"
        XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell20.Weight = 0.9482614583601283R
        ' 
        ' XrTableCell21
        ' 
        XrTableCell21.Multiline = True
        XrTableCell21.Name = "XrTableCell21"
        XrTableCell21.StylePriority.UseTextAlignment = False
        XrTableCell21.Text = "Abono"
        XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell21.Weight = 0.9827529246921485R
        ' 
        ' XrTableCell22
        ' 
        XrTableCell22.Multiline = True
        XrTableCell22.Name = "XrTableCell22"
        XrTableCell22.StylePriority.UseTextAlignment = False
        XrTableCell22.Text = "Saldo"
        XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrTableCell22.Weight = 0.8792710254916803R
        ' 
        ' XrLabel8
        ' 
        XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FFinal]")})
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(708.8333F, 46.00001F)
        XrLabel8.Multiline = True
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel8.SizeF = New SizeF(173.8333F, 23F)
        XrLabel8.StylePriority.UseTextAlignment = False
        XrLabel8.Text = "XrLabel8"
        XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrLabel8.TextFormatString = "{0:dd/MM/yyyy}"
        ' 
        ' XrLabel7
        ' 
        XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FInicial]")})
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(708.8333F, 10F)
        XrLabel7.Multiline = True
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel7.SizeF = New SizeF(173.8334F, 23F)
        XrLabel7.StylePriority.UseTextAlignment = False
        XrLabel7.Text = "XrLabel7"
        XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrLabel7.TextFormatString = "{0:dd/MM/yyyy}"
        ' 
        ' XrLabel6
        ' 
        XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Empresa]")})
        XrLabel6.Font = New DevExpress.Drawing.DXFont("Arial", 11F, DevExpress.Drawing.DXFontStyle.Bold Or DevExpress.Drawing.DXFontStyle.Underline)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(110F, 46.00001F)
        XrLabel6.Multiline = True
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel6.SizeF = New SizeF(152.5F, 23F)
        XrLabel6.StylePriority.UseFont = False
        XrLabel6.StylePriority.UseTextAlignment = False
        XrLabel6.Text = "XrLabel6"
        XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        ' 
        ' XrLabel4
        ' 
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(575.8333F, 46.00001F)
        XrLabel4.Multiline = True
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel4.SizeF = New SizeF(100F, 19.66667F)
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.Text = "Fecha Final"
        ' 
        ' XrLabel3
        ' 
        XrLabel3.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(575.8333F, 10F)
        XrLabel3.Multiline = True
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel3.SizeF = New SizeF(100F, 19.66667F)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.Text = "Fecha Inicial"
        ' 
        ' XrLabel2
        ' 
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(10F, 49.33334F)
        XrLabel2.Multiline = True
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel2.SizeF = New SizeF(100F, 19.66667F)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.Text = "Empresa"
        ' 
        ' ReportFooter
        ' 
        ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo1, XrPageInfo2, XrLabel5})
        ReportFooter.HeightF = 23F
        ReportFooter.Name = "ReportFooter"
        ReportFooter.PrintAtBottom = True
        ' 
        ' XrPageInfo1
        ' 
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1020.5F, 0F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrPageInfo1.SizeF = New SizeF(42.5F, 23F)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrPageInfo2
        ' 
        XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(10F, 0F)
        XrPageInfo2.Name = "XrPageInfo2"
        XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        XrPageInfo2.SizeF = New SizeF(188.3333F, 23F)
        XrPageInfo2.StylePriority.UseTextAlignment = False
        XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' XrLabel5
        ' 
        XrLabel5.Font = New DevExpress.Drawing.DXFont("Arial", 12F)
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(974.7618F, 2.002716E-05F)
        XrLabel5.Multiline = True
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrLabel5.SizeF = New SizeF(45.73816F, 19.66668F)
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.Text = "Pag."
        ' 
        ' DataSet1
        ' 
        DataSet1.DataSetName = "NewDataSet"
        DataSet1.Tables.AddRange(New DataTable() {DataTable1})
        ' 
        ' DataTable1
        ' 
        DataTable1.Columns.AddRange(New DataColumn() {DataColumn1, DataColumn2, DataColumn3, DataColumn4, DataColumn5, DataColumn6, DataColumn7, DataColumn8, DataColumn9, DataColumn10, DataColumn11, DataColumn12, DataColumn13, DataColumn14})
        DataTable1.TableName = "Table1"
        ' 
        ' DataColumn1
        ' 
        DataColumn1.ColumnName = "Factura"
        ' 
        ' DataColumn2
        ' 
        DataColumn2.ColumnName = "FechaFact"
        DataColumn2.DataType = GetType(Date)
        ' 
        ' DataColumn3
        ' 
        DataColumn3.ColumnName = "Vendedor"
        ' 
        ' DataColumn4
        ' 
        DataColumn4.ColumnName = "Cliente"
        ' 
        ' DataColumn5
        ' 
        DataColumn5.ColumnName = "Subtotal"
        DataColumn5.DataType = GetType(Decimal)
        ' 
        ' DataColumn6
        ' 
        DataColumn6.ColumnName = "IVA"
        DataColumn6.DataType = GetType(Decimal)
        ' 
        ' DataColumn7
        ' 
        DataColumn7.ColumnName = "Total"
        DataColumn7.DataType = GetType(Decimal)
        ' 
        ' DataColumn8
        ' 
        DataColumn8.ColumnName = "FInicial"
        DataColumn8.DataType = GetType(Date)
        ' 
        ' DataColumn9
        ' 
        DataColumn9.ColumnName = "FFinal"
        DataColumn9.DataType = GetType(Date)
        ' 
        ' DataColumn10
        ' 
        DataColumn10.ColumnName = "Empresa"
        ' 
        ' DataColumn11
        ' 
        DataColumn11.ColumnName = "Imagen"
        DataColumn11.DataType = GetType(Byte())
        ' 
        ' DataColumn12
        ' 
        DataColumn12.ColumnName = "Estatus"
        ' 
        ' DataColumn13
        ' 
        DataColumn13.ColumnName = "Abono"
        DataColumn13.DataType = GetType(Decimal)
        ' 
        ' DataColumn14
        ' 
        DataColumn14.ColumnName = "Saldo"
        DataColumn14.DataType = GetType(Decimal)
        ' 
        ' XtraVentaContado
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMargin, BottomMargin, Detail, PageHeader, ReportFooter})
        ComponentStorage.AddRange(New ComponentModel.IComponent() {DataSet1, DataTable1})
        DataMember = "Table1"
        DataSource = DataSet1
        Font = New DevExpress.Drawing.DXFont("Arial", 9.75F)
        Landscape = True
        Margins = New DevExpress.Drawing.DXMargins(12F, 15F, 117F, 27F)
        PageHeight = 850
        PageWidth = 1100
        Version = "20.1"
        CType(XrTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable2, ComponentModel.ISupportInitialize).EndInit()
        CType(DataSet1, ComponentModel.ISupportInitialize).EndInit()
        CType(DataTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DataSet1 As DataSet
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents DataColumn8 As DataColumn
    Friend WithEvents DataColumn9 As DataColumn
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents DataColumn11 As DataColumn
    Friend WithEvents DataColumn12 As DataColumn
    Friend WithEvents DataColumn13 As DataColumn
    Friend WithEvents DataColumn14 As DataColumn
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
End Class
