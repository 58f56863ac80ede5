Partial Public Class DsConection
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SP_GenerateShipperDataTable
        Inherits Global.System.Data.TypedTableBase(Of SP_GenerateShipperRow)
        
        ''' <summary>
        ''' Each row carries the company, authorization range, customer and totals together with one
        ''' line's quantity, description and price. Each typed event fires after the matching
        ''' DataTable event for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GenerateShipperRowChanged As SP_GenerateShipperRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GenerateShipperRowDeleting As SP_GenerateShipperRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SP_GenerateShipperRowDeleted As SP_GenerateShipperRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSP_GenerateShipperRow(ByVal row As SP_GenerateShipperRow)
            ' The row must come from this table's NewRow. Rows.Add rejects a row that is already
            ' in a table or was created by another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSP_GenerateShipperRow( _
                    ByVal ID As Integer,  _
                    ByVal Bussiness_name As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal Email As String,  _
                    ByVal Phone As String,  _
                    ByVal RTNEmpresa As String,  _
                    ByVal Layout As String,  _
                    ByVal CAI As String,  _
                    ByVal Rango1 As String,  _
                    ByVal Rango2 As String,  _
                    ByVal Fecha_Limite As Date,  _
                    ByVal Emitida As String,  _
                    ByVal ID_Business As Integer,  _
                    ByVal Cliente As String,  _
                    ByVal Nombre As String,  _
                    ByVal Direccion As String,  _
                    ByVal RNT As String,  _
                    ByVal Tipo_Pago As String,  _
                    ByVal Fact As String,  _
                    ByVal Cant As Integer,  _
                    ByVal Descp As String,  _
                    ByVal Precio As Decimal,  _
                    ByVal Subtotal As Decimal,  _
                    ByVal Descuento As Decimal,  _
                    ByVal DescuentoN As Decimal,  _
                    ByVal SumDescuento As Decimal,  _
                    ByVal PrintCopie As String,  _
                    ByVal TotalLetras As String,  _
                    ByVal Total As Decimal,  _
                    ByVal Fecha_Fact As String,  _
                    ByVal Kit As Integer,  _
                    ByVal TipoFactura As String,  _
                    ByVal Apply_Discount As Integer) As SP_GenerateShipperRow
            Dim rowSP_GenerateShipperRow As SP_GenerateShipperRow = CType(Me.NewRow,SP_GenerateShipperRow)
            ' Values are matched to columns by position, so this order must stay identical to the
            ' order in which InitClass adds the columns. Inserting or moving a column means
            ' changing this array, the parameter list and InitClass together. A string longer than
            ' its column's MaxLength, for example a Fact over 8 characters, makes the assignment
            ' throw.
            Dim columnValuesArray() As Object = New Object() {ID, Bussiness_name, Address, City, Email, Phone, RTNEmpresa, Layout, CAI, Rango1, Rango2, Fecha_Limite, Emitida, ID_Business, Cliente, Nombre, Direccion, RNT, Tipo_Pago, Fact, Cant, Descp, Precio, Subtotal, Descuento, DescuentoN, SumDescuento, PrintCopie, TotalLetras, Total, Fecha_Fact, Kit, TipoFactura, Apply_Discount}
            ' ItemArray is assigned while the row is still detached. Fact, Subtotal, Descuento,
            ' SumDescuento and Apply_Discount are ReadOnly, and ADO.NET rejects writes to
            ' read-only columns once a row belongs to a table. Setting the values after Rows.Add
            ' would therefore throw.
            rowSP_GenerateShipperRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSP_GenerateShipperRow)
            Return rowSP_GenerateShipperRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new instance from CreateInstance. InitVars
            ' then rebinds the column fields by name, so the typed accessors of the copy point at
            ' the copy's own columns.
            Dim cln As SP_GenerateShipperDataTable = CType(MyBase.Clone,SP_GenerateShipperDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SP_GenerateShipperDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name. A name that differs from the one used in InitClass
            ' leaves the field Nothing instead of failing here.
            Me.columnID = MyBase.Columns("ID")
            Me.columnBussiness_name = MyBase.Columns("Bussiness_name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnRTNEmpresa = MyBase.Columns("RTNEmpresa")
            Me.columnLayout = MyBase.Columns("Layout")
            Me.columnCAI = MyBase.Columns("CAI")
            Me.columnRango1 = MyBase.Columns("Rango1")
            Me.columnRango2 = MyBase.Columns("Rango2")
            Me.columnFecha_Limite = MyBase.Columns("Fecha_Limite")
            Me.columnEmitida = MyBase.Columns("Emitida")
            Me.columnID_Business = MyBase.Columns("ID_Business")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnRNT = MyBase.Columns("RNT")
            Me.columnTipo_Pago = MyBase.Columns("Tipo_Pago")
            Me.columnFact = MyBase.Columns("Fact")
            Me.columnCant = MyBase.Columns("Cant")
            Me.columnDescp = MyBase.Columns("Descp")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnDescuentoN = MyBase.Columns("DescuentoN")
            Me.columnSumDescuento = MyBase.Columns("SumDescuento")
            Me.columnPrintCopie = MyBase.Columns("PrintCopie")
            Me.columnTotalLetras = MyBase.Columns("TotalLetras")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFecha_Fact = MyBase.Columns("Fecha_Fact")
            Me.columnKit = MyBase.Columns("Kit")
            Me.columnTipoFactura = MyBase.Columns("TipoFactura")
            Me.columnApply_Discount = MyBase.Columns("Apply_Discount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBussiness_name = New Global.System.Data.DataColumn("Bussiness_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBussiness_name)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnRTNEmpresa = New Global.System.Data.DataColumn("RTNEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTNEmpresa)
            Me.columnLayout = New Global.System.Data.DataColumn("Layout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayout)
            Me.columnCAI = New Global.System.Data.DataColumn("CAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI)
            Me.columnRango1 = New Global.System.Data.DataColumn("Rango1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRango1)
            Me.columnRango2 = New Global.System.Data.DataColumn("Rango2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRango2)
            ' Fecha_Limite is typed Date, while Fecha_Fact below is a String. The invoice date
            ' therefore arrives already formatted and is not checked as a date.
            Me.columnFecha_Limite = New Global.System.Data.DataColumn("Fecha_Limite", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the names used for this column's row property,
            ' table property and field. Keep them in step with the code if the column is renamed.
            Me.columnFecha_Limite.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Fecha_Limite")
            Me.columnFecha_Limite.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Fecha_LimiteColumn")
            Me.columnFecha_Limite.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnFecha_Limite")
            Me.columnFecha_Limite.ExtendedProperties.Add("Generator_UserColumnName", "Fecha_Limite")
            MyBase.Columns.Add(Me.columnFecha_Limite)
            Me.columnEmitida = New Global.System.Data.DataColumn("Emitida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitida)
            Me.columnID_Business = New Global.System.Data.DataColumn("ID_Business", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Business)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnRNT = New Global.System.Data.DataColumn("RNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNT)
            Me.columnTipo_Pago = New Global.System.Data.DataColumn("Tipo_Pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Pago)
            Me.columnFact = New Global.System.Data.DataColumn("Fact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFact)
            Me.columnCant = New Global.System.Data.DataColumn("Cant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCant)
            Me.columnDescp = New Global.System.Data.DataColumn("Descp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescp)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnDescuentoN = New Global.System.Data.DataColumn("DescuentoN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoN)
            Me.columnSumDescuento = New Global.System.Data.DataColumn("SumDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumDescuento)
            Me.columnPrintCopie = New Global.System.Data.DataColumn("PrintCopie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintCopie)
            Me.columnTotalLetras = New Global.System.Data.DataColumn("TotalLetras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLetras)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFecha_Fact = New Global.System.Data.DataColumn("Fecha_Fact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Fact)
            Me.columnKit = New Global.System.Data.DataColumn("Kit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKit)
            Me.columnTipoFactura = New Global.System.Data.DataColumn("TipoFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFactura)
            Me.columnApply_Discount = New Global.System.Data.DataColumn("Apply_Discount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApply_Discount)
            ' MaxLength is enforced when a value is stored. A longer string raises an exception
            ' and is not truncated.
            Me.columnBussiness_name.MaxLength = 200
            Me.columnAddress.MaxLength = 200
            Me.columnCity.MaxLength = 200
            Me.columnEmail.MaxLength = 200
            Me.columnPhone.MaxLength = 200
            Me.columnRTNEmpresa.MaxLength = 200
            Me.columnLayout.MaxLength = 200
            Me.columnCAI.MaxLength = 200
            Me.columnRango1.MaxLength = 200
            Me.columnRango2.MaxLength = 200
            Me.columnEmitida.MaxLength = 200
            Me.columnCliente.MaxLength = 200
            Me.columnNombre.MaxLength = 200
            Me.columnDireccion.MaxLength = 200
            Me.columnRNT.MaxLength = 200
            Me.columnTipo_Pago.MaxLength = 200
            ' Fact, Subtotal, Descuento, SumDescuento and Apply_Discount can be written only while
            ' a row is detached. After the row is added they cannot be edited through it.
            Me.columnFact.ReadOnly = true
            Me.columnFact.MaxLength = 8
            Me.columnDescp.MaxLength = 200
            Me.columnSubtotal.ReadOnly = true
            Me.columnDescuento.ReadOnly = true
            Me.columnSumDescuento.ReadOnly = true
            Me.columnPrintCopie.MaxLength = 50
            Me.columnTotalLetras.MaxLength = 200
            Me.columnTipoFactura.MaxLength = 50
            Me.columnApply_Discount.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSP_GenerateShipperRow() As SP_GenerateShipperRow
            ' The row stays detached until it is passed to AddSP_GenerateShipperRow. Read-only
            ' columns can be set only in that state.
            Return CType(Me.NewRow,SP_GenerateShipperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow on this table calls this method, so every row it creates is an
            ' SP_GenerateShipperRow. The row casts in the change handlers and in
            ' NewSP_GenerateShipperRow depend on that.
            Return New SP_GenerateShipperRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' This must name the same type that NewRowFromBuilder returns.
            Return GetType(SP_GenerateShipperRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The listener check skips building event arguments when nothing is subscribed. The
            ' base handler runs first, so plain DataTable subscribers are notified before typed
            ' ones.
            If (Not (Me.SP_GenerateShipperRowChangedEvent) Is Nothing) Then
                ' The cast of e.Row holds because NewRowFromBuilder only creates
                ' SP_GenerateShipperRow instances.
                RaiseEvent SP_GenerateShipperRowChanged(Me, New SP_GenerateShipperRowChangeEvent(CType(e.Row,SP_GenerateShipperRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SP_GenerateShipperRowChangingEvent) Is Nothing) Then
                RaiseEvent SP_GenerateShipperRowChanging(Me, New SP_GenerateShipperRowChangeEvent(CType(e.Row,SP_GenerateShipperRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SP_GenerateShipperRowDeletedEvent) Is Nothing) Then
                RaiseEvent SP_GenerateShipperRowDeleted(Me, New SP_GenerateShipperRowChangeEvent(CType(e.Row,SP_GenerateShipperRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SP_GenerateShipperRowDeletingEvent) Is Nothing) Then
                RaiseEvent SP_GenerateShipperRowDeleting(Me, New SP_GenerateShipperRowChangeEvent(CType(e.Row,SP_GenerateShipperRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSP_GenerateShipperRow(ByVal row As SP_GenerateShipperRow)
            ' Rows.Remove drops the row at once instead of marking it Deleted, so no pending
            ' deletion remains to send back to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that describes this table. It also registers the dataset
            ' schema in xs, unless an identical one is already there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsConection = New DsConection()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets this content appear any number of
            ' times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, while the schema content above is
            ' optional.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The two fixed attributes tie the XML type to this dataset's namespace and to this
            ' table class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SP_GenerateShipperDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this dataset's namespace, each one is
            ' compared in serialized form so that an identical schema is not added twice. A schema
            ' that differs under the same namespace still falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write.
                        ' Without that, bytes from the previous schema would remain and the
                        ' lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas with the same serialized length are compared byte by byte.
                        ' A length mismatch already proves they differ, so that candidate is
                        ' skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. The condition reads one byte from
                            ' each stream and advances both, stopping at the first mismatch or at
                            ' the end of s1. Reaching the end means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding dsSchema.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early return when an
                    ' identical schema was found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no registered schema matched byte for byte, including when the
            ' namespace was absent from the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Group_LocationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built only through the Friend constructor from a DataRowBuilder, and the table
        ''' is cast to Group_LocationDataTable. These rows can therefore only belong to that table
        ''' type.
        ''' </summary>
        Private tableGroup_Location As Group_LocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails if any other table type creates the row.
            Me.tableGroup_Location = CType(Me.Table,Group_LocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' ID is read without a null guard. A DBNull value raises InvalidCastException
                ' directly rather than StrongTypingException.
                Return CType(Me(Me.tableGroup_Location.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup_Location.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description_Group() As String
            Get
                ' Reading a DBNull value throws. Call IsDescription_GroupNull first when the
                ' column may be empty.
                Try 
                    Return CType(Me(Me.tableGroup_Location.Description_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description_Group' in table 'Group_Location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGroup_Location.Description_GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescription_GroupNull() As Boolean
            Return Me.IsNull(Me.tableGroup_Location.Description_GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescription_GroupNull()
            ' DBNull marks the value as missing, and IsDescription_GroupNull then reports True.
            Me(Me.tableGroup_Location.Description_GroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CAI_HistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to be created by a CAI_HistoryDataTable.
            Me.tableCAI_History = CType(Me.Table,CAI_HistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Numeracion_CAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableCAI_History.Numeracion_CAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numeracion CAI' in table 'CAI History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAI_History.Numeracion_CAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fecha_Limite() As Date
            Get
                Try 
                    ' Fecha_Limite comes back as a Date. A missing value throws rather than
                    ' yielding a default date.
                    Return CType(Me(Me.tableCAI_History.Fecha_LimiteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha Limite' in table 'CAI History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAI_History.Fecha_LimiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nombre_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableCAI_History.Nombre_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre Documento' in table 'CAI History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAI_History.Nombre_DocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cantidad_Otorgada() As Integer
            Get
                Try 
                    ' Cantidad_Otorgada is an Integer. A DBNull value is not read as zero; it
                    ' throws instead.
                    Return CType(Me(Me.tableCAI_History.Cantidad_OtorgadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad Otorgada' in table 'CAI History' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAI_History.Cantidad_OtorgadaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
