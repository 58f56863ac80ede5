Partial Public Class DsConection
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGroup_Location = CType(MyBase.Tables("Group_Location"),Group_LocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroup_Location) Is Nothing) Then
                Me.tableGroup_Location.InitVars
            End If
        End If
        Me.tableCAI_History = CType(MyBase.Tables("CAI History"),CAI_HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAI_History) Is Nothing) Then
                Me.tableCAI_History.InitVars
            End If
        End If
        Me.tableQuotation = CType(MyBase.Tables("Quotation"),QuotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuotation) Is Nothing) Then
                Me.tableQuotation.InitVars
            End If
        End If
        Me.tableViewInventory = CType(MyBase.Tables("ViewInventory"),ViewInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewInventory) Is Nothing) Then
                Me.tableViewInventory.InitVars
            End If
        End If
        Me.tableShipper = CType(MyBase.Tables("Shipper"),ShipperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipper) Is Nothing) Then
                Me.tableShipper.InitVars
            End If
        End If
        Me.tablePurchase = CType(MyBase.Tables("Purchase"),PurchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase) Is Nothing) Then
                Me.tablePurchase.InitVars
            End If
        End If
        Me.tableComprobante_Entrega = CType(MyBase.Tables("Comprobante Entrega"),Comprobante_EntregaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprobante_Entrega) Is Nothing) Then
                Me.tableComprobante_Entrega.InitVars
            End If
        End If
        Me.tablePart_Definition = CType(MyBase.Tables("Part_Definition"),Part_DefinitionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart_Definition) Is Nothing) Then
                Me.tablePart_Definition.InitVars
            End If
        End If
        Me.tablePart_Kits = CType(MyBase.Tables("Part_Kits"),Part_KitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart_Kits) Is Nothing) Then
                Me.tablePart_Kits.InitVars
            End If
        End If
        Me.tablePart_KitsSon = CType(MyBase.Tables("Part_KitsSon"),Part_KitsSonDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart_KitsSon) Is Nothing) Then
                Me.tablePart_KitsSon.InitVars
            End If
        End If
        Me.tablePart_Product = CType(MyBase.Tables("Part Product"),Part_ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePart_Product) Is Nothing) Then
                Me.tablePart_Product.InitVars
            End If
        End If
        Me.tablePurchase_Details = CType(MyBase.Tables("Purchase_Details"),Purchase_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePurchase_Details) Is Nothing) Then
                Me.tablePurchase_Details.InitVars
            End If
        End If
        Me.tableCotizacion_Proveedor = CType(MyBase.Tables("Cotizacion Proveedor"),Cotizacion_ProveedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCotizacion_Proveedor) Is Nothing) Then
                Me.tableCotizacion_Proveedor.InitVars
            End If
        End If
        Me.tableDetails_Quotation = CType(MyBase.Tables("Details Quotation"),Details_QuotationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetails_Quotation) Is Nothing) Then
                Me.tableDetails_Quotation.InitVars
            End If
        End If
        Me.tableCalcMoney = CType(MyBase.Tables("CalcMoney"),CalcMoneyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalcMoney) Is Nothing) Then
                Me.tableCalcMoney.InitVars
            End If
        End If
        Me.tableProduct_Proforma = CType(MyBase.Tables("Product Proforma"),Product_ProformaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Proforma) Is Nothing) Then
                Me.tableProduct_Proforma.InitVars
            End If
        End If
        Me.tableView_All_Kits_Products = CType(MyBase.Tables("View All Kits Products"),View_All_Kits_ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_All_Kits_Products) Is Nothing) Then
                Me.tableView_All_Kits_Products.InitVars
            End If
        End If
        Me.tableBarCode = CType(MyBase.Tables("BarCode"),BarCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarCode) Is Nothing) Then
                Me.tableBarCode.InitVars
            End If
        End If
        Me.tableData_ReportGlobalAdmon = CType(MyBase.Tables("Data_ReportGlobalAdmon"),Data_ReportGlobalAdmonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableData_ReportGlobalAdmon) Is Nothing) Then
                Me.tableData_ReportGlobalAdmon.InitVars
            End If
        End If
        Me.tableSP_ProductosMasVendidos = CType(MyBase.Tables("SP_ProductosMasVendidos"),SP_ProductosMasVendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_ProductosMasVendidos) Is Nothing) Then
                Me.tableSP_ProductosMasVendidos.InitVars
            End If
        End If
        Me.tableReportAdmonInventario = CType(MyBase.Tables("ReportAdmonInventario"),ReportAdmonInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportAdmonInventario) Is Nothing) Then
                Me.tableReportAdmonInventario.InitVars
            End If
        End If
        Me.tableMeces = CType(MyBase.Tables("Meces"),MecesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMeces) Is Nothing) Then
                Me.tableMeces.InitVars
            End If
        End If
        Me.tableGeneral_Report_Admon = CType(MyBase.Tables("General Report Admon"),General_Report_AdmonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Report_Admon) Is Nothing) Then
                Me.tableGeneral_Report_Admon.InitVars
            End If
        End If
        Me.tableInventario_General = CType(MyBase.Tables("Inventario General"),Inventario_GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventario_General) Is Nothing) Then
                Me.tableInventario_General.InitVars
            End If
        End If
        Me.tableInventarioMinimo = CType(MyBase.Tables("InventarioMinimo"),InventarioMinimoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventarioMinimo) Is Nothing) Then
                Me.tableInventarioMinimo.InitVars
            End If
        End If
        Me.tableComprasFecha = CType(MyBase.Tables("ComprasFecha"),ComprasFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprasFecha) Is Nothing) Then
                Me.tableComprasFecha.InitVars
            End If
        End If
        Me.tableComparativoMensual = CType(MyBase.Tables("ComparativoMensual"),ComparativoMensualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComparativoMensual) Is Nothing) Then
                Me.tableComparativoMensual.InitVars
            End If
        End If
        Me.tableGanancia_x_Factura = CType(MyBase.Tables("Ganancia x Factura"),Ganancia_x_FacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGanancia_x_Factura) Is Nothing) Then
                Me.tableGanancia_x_Factura.InitVars
            End If
        End If
        Me.tableYearToDate = CType(MyBase.Tables("YearToDate"),YearToDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYearToDate) Is Nothing) Then
                Me.tableYearToDate.InitVars
            End If
        End If
        Me.tableSP_GenerateShipper = CType(MyBase.Tables("SP_GenerateShipper"),SP_GenerateShipperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSP_GenerateShipper) Is Nothing) Then
                Me.tableSP_GenerateShipper.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsConection"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConection.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGroup_Location = New Group_LocationDataTable()
        MyBase.Tables.Add(Me.tableGroup_Location)
        Me.tableCAI_History = New CAI_HistoryDataTable()
        MyBase.Tables.Add(Me.tableCAI_History)
        Me.tableQuotation = New QuotationDataTable()
        MyBase.Tables.Add(Me.tableQuotation)
        Me.tableViewInventory = New ViewInventoryDataTable()
        MyBase.Tables.Add(Me.tableViewInventory)
        Me.tableShipper = New ShipperDataTable()
        MyBase.Tables.Add(Me.tableShipper)
        Me.tablePurchase = New PurchaseDataTable()
        MyBase.Tables.Add(Me.tablePurchase)
        Me.tableComprobante_Entrega = New Comprobante_EntregaDataTable()
        MyBase.Tables.Add(Me.tableComprobante_Entrega)
        Me.tablePart_Definition = New Part_DefinitionDataTable()
        MyBase.Tables.Add(Me.tablePart_Definition)
        Me.tablePart_Kits = New Part_KitsDataTable()
        MyBase.Tables.Add(Me.tablePart_Kits)
        Me.tablePart_KitsSon = New Part_KitsSonDataTable()
        MyBase.Tables.Add(Me.tablePart_KitsSon)
        Me.tablePart_Product = New Part_ProductDataTable()
        MyBase.Tables.Add(Me.tablePart_Product)
        Me.tablePurchase_Details = New Purchase_DetailsDataTable()
        MyBase.Tables.Add(Me.tablePurchase_Details)
        Me.tableCotizacion_Proveedor = New Cotizacion_ProveedorDataTable()
        MyBase.Tables.Add(Me.tableCotizacion_Proveedor)
        Me.tableDetails_Quotation = New Details_QuotationDataTable()
        MyBase.Tables.Add(Me.tableDetails_Quotation)
        Me.tableCalcMoney = New CalcMoneyDataTable()
        MyBase.Tables.Add(Me.tableCalcMoney)
        Me.tableProduct_Proforma = New Product_ProformaDataTable()
        MyBase.Tables.Add(Me.tableProduct_Proforma)
        Me.tableView_All_Kits_Products = New View_All_Kits_ProductsDataTable()
        MyBase.Tables.Add(Me.tableView_All_Kits_Products)
        Me.tableBarCode = New BarCodeDataTable()
        MyBase.Tables.Add(Me.tableBarCode)
        Me.tableData_ReportGlobalAdmon = New Data_ReportGlobalAdmonDataTable()
        MyBase.Tables.Add(Me.tableData_ReportGlobalAdmon)
        Me.tableSP_ProductosMasVendidos = New SP_ProductosMasVendidosDataTable()
        MyBase.Tables.Add(Me.tableSP_ProductosMasVendidos)
        Me.tableReportAdmonInventario = New ReportAdmonInventarioDataTable()
        MyBase.Tables.Add(Me.tableReportAdmonInventario)
        Me.tableMeces = New MecesDataTable()
        MyBase.Tables.Add(Me.tableMeces)
        Me.tableGeneral_Report_Admon = New General_Report_AdmonDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Report_Admon)
        Me.tableInventario_General = New Inventario_GeneralDataTable()
        MyBase.Tables.Add(Me.tableInventario_General)
        Me.tableInventarioMinimo = New InventarioMinimoDataTable()
        MyBase.Tables.Add(Me.tableInventarioMinimo)
        Me.tableComprasFecha = New ComprasFechaDataTable()
        MyBase.Tables.Add(Me.tableComprasFecha)
        Me.tableComparativoMensual = New ComparativoMensualDataTable()
        MyBase.Tables.Add(Me.tableComparativoMensual)
        Me.tableGanancia_x_Factura = New Ganancia_x_FacturaDataTable()
        MyBase.Tables.Add(Me.tableGanancia_x_Factura)
        Me.tableYearToDate = New YearToDateDataTable()
        MyBase.Tables.Add(Me.tableYearToDate)
        Me.tableSP_GenerateShipper = New SP_GenerateShipperDataTable()
        MyBase.Tables.Add(Me.tableSP_GenerateShipper)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGroup_Location() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCAI_History() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQuotation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeViewInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeShipper() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComprobante_Entrega() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePart_Definition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePart_Kits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePart_KitsSon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePart_Product() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePurchase_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCotizacion_Proveedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDetails_Quotation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCalcMoney() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProduct_Proforma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeView_All_Kits_Products() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBarCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeData_ReportGlobalAdmon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSP_ProductosMasVendidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeReportAdmonInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMeces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Report_Admon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventario_General() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInventarioMinimo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComprasFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComparativoMensual() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGanancia_x_Factura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeYearToDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSP_GenerateShipper() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsConection = New DsConection()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Group_LocationRowChangeEventHandler(ByVal sender As Object, ByVal e As Group_LocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CAI_HistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As CAI_HistoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub QuotationRowChangeEventHandler(ByVal sender As Object, ByVal e As QuotationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ViewInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As ViewInventoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ShipperRowChangeEventHandler(ByVal sender As Object, ByVal e As ShipperRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Comprobante_EntregaRowChangeEventHandler(ByVal sender As Object, ByVal e As Comprobante_EntregaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Part_DefinitionRowChangeEventHandler(ByVal sender As Object, ByVal e As Part_DefinitionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Part_KitsRowChangeEventHandler(ByVal sender As Object, ByVal e As Part_KitsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Part_KitsSonRowChangeEventHandler(ByVal sender As Object, ByVal e As Part_KitsSonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Part_ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As Part_ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Purchase_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_DetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Cotizacion_ProveedorRowChangeEventHandler(ByVal sender As Object, ByVal e As Cotizacion_ProveedorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Details_QuotationRowChangeEventHandler(ByVal sender As Object, ByVal e As Details_QuotationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CalcMoneyRowChangeEventHandler(ByVal sender As Object, ByVal e As CalcMoneyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Product_ProformaRowChangeEventHandler(ByVal sender As Object, ByVal e As Product_ProformaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub View_All_Kits_ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As View_All_Kits_ProductsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BarCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As BarCodeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Data_ReportGlobalAdmonRowChangeEventHandler(ByVal sender As Object, ByVal e As Data_ReportGlobalAdmonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SP_ProductosMasVendidosRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_ProductosMasVendidosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ReportAdmonInventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportAdmonInventarioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub MecesRowChangeEventHandler(ByVal sender As Object, ByVal e As MecesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub General_Report_AdmonRowChangeEventHandler(ByVal sender As Object, ByVal e As General_Report_AdmonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Inventario_GeneralRowChangeEventHandler(ByVal sender As Object, ByVal e As Inventario_GeneralRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub InventarioMinimoRowChangeEventHandler(ByVal sender As Object, ByVal e As InventarioMinimoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ComprasFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As ComprasFechaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ComparativoMensualRowChangeEventHandler(ByVal sender As Object, ByVal e As ComparativoMensualRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Ganancia_x_FacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As Ganancia_x_FacturaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub YearToDateRowChangeEventHandler(ByVal sender As Object, ByVal e As YearToDateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SP_GenerateShipperRowChangeEventHandler(ByVal sender As Object, ByVal e As SP_GenerateShipperRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Group_LocationDataTable
        Inherits Global.System.Data.TypedTableBase(Of Group_LocationRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDescription_Group As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Group_Location"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Group_LocationRowChanging As Group_LocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Group_LocationRowChanged As Group_LocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Group_LocationRowDeleting As Group_LocationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Group_LocationRowDeleted As Group_LocationRowChangeEventHandler
        
    End Class
    
End Class
