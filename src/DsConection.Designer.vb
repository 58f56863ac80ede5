<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsConection"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsConection
    Inherits Global.System.Data.DataSet
    
    Private tableGroup_Location As Group_LocationDataTable
    
    Private tableCAI_History As CAI_HistoryDataTable
    
    Private tableQuotation As QuotationDataTable
    
    Private tableViewInventory As ViewInventoryDataTable
    
    Private tableShipper As ShipperDataTable
    
    Private tablePurchase As PurchaseDataTable
    
    Private tableComprobante_Entrega As Comprobante_EntregaDataTable
    
    Private tablePart_Definition As Part_DefinitionDataTable
    
    Private tablePart_Kits As Part_KitsDataTable
    
    Private tablePart_KitsSon As Part_KitsSonDataTable
    
    Private tablePart_Product As Part_ProductDataTable
    
    Private tablePurchase_Details As Purchase_DetailsDataTable
    
    Private tableCotizacion_Proveedor As Cotizacion_ProveedorDataTable
    
    Private tableDetails_Quotation As Details_QuotationDataTable
    
    Private tableCalcMoney As CalcMoneyDataTable
    
    Private tableProduct_Proforma As Product_ProformaDataTable
    
    Private tableView_All_Kits_Products As View_All_Kits_ProductsDataTable
    
    Private tableBarCode As BarCodeDataTable
    
    Private tableData_ReportGlobalAdmon As Data_ReportGlobalAdmonDataTable
    
    Private tableSP_ProductosMasVendidos As SP_ProductosMasVendidosDataTable
    
    Private tableReportAdmonInventario As ReportAdmonInventarioDataTable
    
    Private tableMeces As MecesDataTable
    
    Private tableGeneral_Report_Admon As General_Report_AdmonDataTable
    
    Private tableInventario_General As Inventario_GeneralDataTable
    
    Private tableInventarioMinimo As InventarioMinimoDataTable
    
    Private tableComprasFecha As ComprasFechaDataTable
    
    Private tableComparativoMensual As ComparativoMensualDataTable
    
    Private tableGanancia_x_Factura As Ganancia_x_FacturaDataTable
    
    Private tableYearToDate As YearToDateDataTable
    
    Private tableSP_GenerateShipper As SP_GenerateShipperDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Group_Location")) Is Nothing) Then
                MyBase.Tables.Add(New Group_LocationDataTable(ds.Tables("Group_Location")))
            End If
            If (Not (ds.Tables("CAI History")) Is Nothing) Then
                MyBase.Tables.Add(New CAI_HistoryDataTable(ds.Tables("CAI History")))
            End If
            If (Not (ds.Tables("Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New QuotationDataTable(ds.Tables("Quotation")))
            End If
            If (Not (ds.Tables("ViewInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ViewInventoryDataTable(ds.Tables("ViewInventory")))
            End If
            If (Not (ds.Tables("Shipper")) Is Nothing) Then
                MyBase.Tables.Add(New ShipperDataTable(ds.Tables("Shipper")))
            End If
            If (Not (ds.Tables("Purchase")) Is Nothing) Then
                MyBase.Tables.Add(New PurchaseDataTable(ds.Tables("Purchase")))
            End If
            If (Not (ds.Tables("Comprobante Entrega")) Is Nothing) Then
                MyBase.Tables.Add(New Comprobante_EntregaDataTable(ds.Tables("Comprobante Entrega")))
            End If
            If (Not (ds.Tables("Part_Definition")) Is Nothing) Then
                MyBase.Tables.Add(New Part_DefinitionDataTable(ds.Tables("Part_Definition")))
            End If
            If (Not (ds.Tables("Part_Kits")) Is Nothing) Then
                MyBase.Tables.Add(New Part_KitsDataTable(ds.Tables("Part_Kits")))
            End If
            If (Not (ds.Tables("Part_KitsSon")) Is Nothing) Then
                MyBase.Tables.Add(New Part_KitsSonDataTable(ds.Tables("Part_KitsSon")))
            End If
            If (Not (ds.Tables("Part Product")) Is Nothing) Then
                MyBase.Tables.Add(New Part_ProductDataTable(ds.Tables("Part Product")))
            End If
            If (Not (ds.Tables("Purchase_Details")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_DetailsDataTable(ds.Tables("Purchase_Details")))
            End If
            If (Not (ds.Tables("Cotizacion Proveedor")) Is Nothing) Then
                MyBase.Tables.Add(New Cotizacion_ProveedorDataTable(ds.Tables("Cotizacion Proveedor")))
            End If
            If (Not (ds.Tables("Details Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New Details_QuotationDataTable(ds.Tables("Details Quotation")))
            End If
            If (Not (ds.Tables("CalcMoney")) Is Nothing) Then
                MyBase.Tables.Add(New CalcMoneyDataTable(ds.Tables("CalcMoney")))
            End If
            If (Not (ds.Tables("Product Proforma")) Is Nothing) Then
                MyBase.Tables.Add(New Product_ProformaDataTable(ds.Tables("Product Proforma")))
            End If
            If (Not (ds.Tables("View All Kits Products")) Is Nothing) Then
                MyBase.Tables.Add(New View_All_Kits_ProductsDataTable(ds.Tables("View All Kits Products")))
            End If
            If (Not (ds.Tables("BarCode")) Is Nothing) Then
                MyBase.Tables.Add(New BarCodeDataTable(ds.Tables("BarCode")))
            End If
            If (Not (ds.Tables("Data_ReportGlobalAdmon")) Is Nothing) Then
                MyBase.Tables.Add(New Data_ReportGlobalAdmonDataTable(ds.Tables("Data_ReportGlobalAdmon")))
            End If
            If (Not (ds.Tables("SP_ProductosMasVendidos")) Is Nothing) Then
                MyBase.Tables.Add(New SP_ProductosMasVendidosDataTable(ds.Tables("SP_ProductosMasVendidos")))
            End If
            If (Not (ds.Tables("ReportAdmonInventario")) Is Nothing) Then
                MyBase.Tables.Add(New ReportAdmonInventarioDataTable(ds.Tables("ReportAdmonInventario")))
            End If
            If (Not (ds.Tables("Meces")) Is Nothing) Then
                MyBase.Tables.Add(New MecesDataTable(ds.Tables("Meces")))
            End If
            If (Not (ds.Tables("General Report Admon")) Is Nothing) Then
                MyBase.Tables.Add(New General_Report_AdmonDataTable(ds.Tables("General Report Admon")))
            End If
            If (Not (ds.Tables("Inventario General")) Is Nothing) Then
                MyBase.Tables.Add(New Inventario_GeneralDataTable(ds.Tables("Inventario General")))
            End If
            If (Not (ds.Tables("InventarioMinimo")) Is Nothing) Then
                MyBase.Tables.Add(New InventarioMinimoDataTable(ds.Tables("InventarioMinimo")))
            End If
            If (Not (ds.Tables("ComprasFecha")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasFechaDataTable(ds.Tables("ComprasFecha")))
            End If
            If (Not (ds.Tables("ComparativoMensual")) Is Nothing) Then
                MyBase.Tables.Add(New ComparativoMensualDataTable(ds.Tables("ComparativoMensual")))
            End If
            If (Not (ds.Tables("Ganancia x Factura")) Is Nothing) Then
                MyBase.Tables.Add(New Ganancia_x_FacturaDataTable(ds.Tables("Ganancia x Factura")))
            End If
            If (Not (ds.Tables("YearToDate")) Is Nothing) Then
                MyBase.Tables.Add(New YearToDateDataTable(ds.Tables("YearToDate")))
            End If
            If (Not (ds.Tables("SP_GenerateShipper")) Is Nothing) Then
                MyBase.Tables.Add(New SP_GenerateShipperDataTable(ds.Tables("SP_GenerateShipper")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Group_Location() As Group_LocationDataTable
        Get
            Return Me.tableGroup_Location
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CAI_History() As CAI_HistoryDataTable
        Get
            Return Me.tableCAI_History
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Quotation() As QuotationDataTable
        Get
            Return Me.tableQuotation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViewInventory() As ViewInventoryDataTable
        Get
            Return Me.tableViewInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shipper() As ShipperDataTable
        Get
            Return Me.tableShipper
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase() As PurchaseDataTable
        Get
            Return Me.tablePurchase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comprobante_Entrega() As Comprobante_EntregaDataTable
        Get
            Return Me.tableComprobante_Entrega
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Part_Definition() As Part_DefinitionDataTable
        Get
            Return Me.tablePart_Definition
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Part_Kits() As Part_KitsDataTable
        Get
            Return Me.tablePart_Kits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Part_KitsSon() As Part_KitsSonDataTable
        Get
            Return Me.tablePart_KitsSon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Part_Product() As Part_ProductDataTable
        Get
            Return Me.tablePart_Product
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Details() As Purchase_DetailsDataTable
        Get
            Return Me.tablePurchase_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cotizacion_Proveedor() As Cotizacion_ProveedorDataTable
        Get
            Return Me.tableCotizacion_Proveedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Details_Quotation() As Details_QuotationDataTable
        Get
            Return Me.tableDetails_Quotation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CalcMoney() As CalcMoneyDataTable
        Get
            Return Me.tableCalcMoney
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product_Proforma() As Product_ProformaDataTable
        Get
            Return Me.tableProduct_Proforma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property View_All_Kits_Products() As View_All_Kits_ProductsDataTable
        Get
            Return Me.tableView_All_Kits_Products
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BarCode() As BarCodeDataTable
        Get
            Return Me.tableBarCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Data_ReportGlobalAdmon() As Data_ReportGlobalAdmonDataTable
        Get
            Return Me.tableData_ReportGlobalAdmon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SP_ProductosMasVendidos() As SP_ProductosMasVendidosDataTable
        Get
            Return Me.tableSP_ProductosMasVendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportAdmonInventario() As ReportAdmonInventarioDataTable
        Get
            Return Me.tableReportAdmonInventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Meces() As MecesDataTable
        Get
            Return Me.tableMeces
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Report_Admon() As General_Report_AdmonDataTable
        Get
            Return Me.tableGeneral_Report_Admon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventario_General() As Inventario_GeneralDataTable
        Get
            Return Me.tableInventario_General
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InventarioMinimo() As InventarioMinimoDataTable
        Get
            Return Me.tableInventarioMinimo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprasFecha() As ComprasFechaDataTable
        Get
            Return Me.tableComprasFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComparativoMensual() As ComparativoMensualDataTable
        Get
            Return Me.tableComparativoMensual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ganancia_x_Factura() As Ganancia_x_FacturaDataTable
        Get
            Return Me.tableGanancia_x_Factura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YearToDate() As YearToDateDataTable
        Get
            Return Me.tableYearToDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SP_GenerateShipper() As SP_GenerateShipperDataTable
        Get
            Return Me.tableSP_GenerateShipper
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConection = CType(MyBase.Clone,DsConection)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
        
End Class
