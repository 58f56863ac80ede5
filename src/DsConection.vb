' Typed in-memory tables for a DataSet. Each nested table class builds its fixed columns once in
' InitClass and caches them in fields. It creates and looks up rows as its own row class, and
' re-raises the base DataTable row events as typed events that carry the row already cast. For
' ComprasFechaDataTable, InitVars re-reads the cached column fields by name after cloning or
' deserialization, so the field names and column names must stay in step. GetTypedTableSchema
' supplies the XML schema type used when a table is serialized. It adds the whole DataSet schema
' to the caller's schema set unless a copy whose serialized bytes compare equal is already there.
Option Strict Off
Option Explicit On

Partial Public Class DsConection
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InventarioMinimoDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventarioMinimoRow)
        
        ''' <summary>
        ''' Columns are created in the order Producto, StockInv, Cant, and positional assignments
        ''' such as ItemArray follow that order. Producto is the only column here that refuses
        ''' DBNull and has a length cap; StockInv and Cant accept DBNull and have no other
        ''' constraint set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnStockInv = New Global.System.Data.DataColumn("StockInv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockInv)
            Me.columnCant = New Global.System.Data.DataColumn("Cant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCant)
            ' With AllowDBNull false, adding a row whose Producto is still DBNull throws
            ' NoNullAllowedException at Rows.Add, so Producto must be filled before the row joins
            ' the table.
            Me.columnProducto.AllowDBNull = false
            ' MaxLength applies only to string columns; assigning a Producto value longer than 120
            ' characters fails when the value is set, not when the row is added.
            Me.columnProducto.MaxLength = 120
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's columns but is not in Rows until it is
        ''' added; the cast succeeds because NewRow goes through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInventarioMinimoRow() As InventarioMinimoRow
            Return CType(Me.NewRow,InventarioMinimoRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this factory for every row it creates, including rows from NewRow
        ''' and from loading data, so returning the typed row here is what keeps every CType to
        ''' InventarioMinimoRow in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventarioMinimoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table, which uses it when it needs the row type, for
        ''' example to build typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventarioMinimoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' subscribers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' InventarioMinimoRowChangedEvent is the implicit backing delegate VB creates for the
            ' event; testing it skips building the event-args object when nobody listens.
            If (Not (Me.InventarioMinimoRowChangedEvent) Is Nothing) Then
                RaiseEvent InventarioMinimoRowChanged(Me, New InventarioMinimoRowChangeEvent(CType(e.Row,InventarioMinimoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed change is committed, so typed handlers see the row while the
        ''' change is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InventarioMinimoRowChangingEvent) Is Nothing) Then
                RaiseEvent InventarioMinimoRowChanging(Me, New InventarioMinimoRowChangeEvent(CType(e.Row,InventarioMinimoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is marked Deleted, so handlers that read its current
        ''' column values get a DeletedRowInaccessibleException; read values in the Deleting event
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InventarioMinimoRowDeletedEvent) Is Nothing) Then
                RaiseEvent InventarioMinimoRowDeleted(Me, New InventarioMinimoRowChangeEvent(CType(e.Row,InventarioMinimoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row still holds readable values, making this the last point where
        ''' handlers can inspect them before deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InventarioMinimoRowDeletingEvent) Is Nothing) Then
                RaiseEvent InventarioMinimoRowDeleting(Me, New InventarioMinimoRowChangeEvent(CType(e.Row,InventarioMinimoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending delete is
        ''' left for a later change-tracking pass; use the row's Delete method when the deletion
        ''' must be tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInventarioMinimoRow(ByVal row As InventarioMinimoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a lax wildcard for XSD content (zero or more)
        ''' followed by one diffgram element, plus fixed attributes naming the DataSet namespace and
        ''' the table class. The XmlSchemaProviderAttribute mechanism calls a method of this name,
        ''' as shown on ComprasFechaDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole new DsConection is built on each call only to read its namespace and full
            ' schema, so this method is not cheap.
            Dim ds As DsConection = New DsConection()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how the schema object model expresses "unbounded".
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed value must be the exact name of the table class.
            attribute2.FixedValue = "InventarioMinimoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema covers the whole DataSet, not just this table, so every table class in
            ' the set adds the same schema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for this target namespace is a byte
            ' comparison needed; otherwise the method goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused as the reference
                    ' for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 for each candidate prevents leftover bytes from a longer
                        ' earlier schema from inflating its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match immediately, so the byte loop runs
                        ' only for same-length candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ. For example, with two 3-byte
                            ' streams whose first bytes differ, the loop stops with s1.Position at
                            ' 1, which is not 3, so that candidate is passed over.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' kept and returning here skips the Add, so the same schema is not
                            ' registered twice.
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
            ' Reached when the namespace is absent or no candidate matched. The DataSet schema
            ' joins the set, while the returned complex type itself is never added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ComprasFechaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComprasFechaRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass when the table is constructed and rebound by InitVars
        ''' after cloning or deserialization; the column properties below simply return them.
        ''' </summary>
        Private columnName_Provider As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnPart As Global.System.Data.DataColumn
        
        Private columnCostProduct As Global.System.Data.DataColumn
        
        Private columnDateRegister As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket column creation so the table defers its initialization
        ''' work until all five columns exist; TableName is set first so the columns are added to a
        ''' named table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ComprasFecha"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so otherwise they come from whatever DataSet this table later joins. The source
        ''' table must belong to a DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data and InitClass is not
        ''' run, so InitVars must rebind the column fields or the column properties stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This holds for all five column properties: each returns Nothing if InitVars ran on a
        ''' table that lacked a column with the expected name, since the name indexer returns
        ''' Nothing for an unknown column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Name_ProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_Provider
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostProductColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostProduct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateRegisterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRegister
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. The value equals Rows.Count, which
        ''' includes rows that are marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based index into Rows; an index outside 0 to Count - 1 throws, and rows marked
        ''' Deleted are still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComprasFechaRow
            Get
                Return CType(Me.Rows(index),ComprasFechaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, each only when at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComprasFechaRowChanging As ComprasFechaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComprasFechaRowChanged As ComprasFechaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComprasFechaRowDeleting As ComprasFechaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ComprasFechaRowDeleted As ComprasFechaRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewComprasFechaRow on this table and must still be detached;
        ''' adding a row that belongs to another table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddComprasFechaRow(ByVal row As ComprasFechaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position, so the parameter order must match the column order set
        ''' in InitClass. For example, AddComprasFechaRow("A", "B", "C", 12.5D, Today) stores 12.5
        ''' in CostProduct. A string over its column's MaxLength fails at the ItemArray assignment,
        ''' before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddComprasFechaRow(ByVal Name_Provider As String, ByVal Company As String, ByVal Part As String, ByVal CostProduct As Decimal, ByVal DateRegister As Date) As ComprasFechaRow
            Dim rowComprasFechaRow As ComprasFechaRow = CType(Me.NewRow,ComprasFechaRow)
            Dim columnValuesArray() As Object = New Object() {Name_Provider, Company, Part, CostProduct, DateRegister}
            rowComprasFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComprasFechaRow)
            Return rowComprasFechaRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows into a new instance from CreateInstance.
        ''' InitVars then rebinds the cached fields to the clone's own Columns by name, so the
        ''' clone's column properties refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComprasFechaDataTable = CType(MyBase.Clone,ComprasFechaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a fresh instance of the same kind, such as
        ''' in Clone, so the result keeps the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComprasFechaDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its exact name; renaming a column in InitClass without changing
        ''' it here leaves the matching field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnName_Provider = MyBase.Columns("Name_Provider")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnPart = MyBase.Columns("Part")
            Me.columnCostProduct = MyBase.Columns("CostProduct")
            Me.columnDateRegister = MyBase.Columns("DateRegister")
        End Sub
        
        ''' <summary>
        ''' The column order Name_Provider, Company, Part, CostProduct, DateRegister is the
        ''' ItemArray order that AddComprasFechaRow relies on. No column has AllowDBNull set to
        ''' false, so every column accepts DBNull; only the three string columns have length caps,
        ''' of 100, 200 and 120 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnName_Provider = New Global.System.Data.DataColumn("Name_Provider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Provider)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnPart = New Global.System.Data.DataColumn("Part", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart)
            Me.columnCostProduct = New Global.System.Data.DataColumn("CostProduct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostProduct)
            Me.columnDateRegister = New Global.System.Data.DataColumn("DateRegister", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRegister)
            Me.columnName_Provider.MaxLength = 100
            Me.columnCompany.MaxLength = 200
            Me.columnPart.MaxLength = 120
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it joins the table only through AddComprasFechaRow or
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewComprasFechaRow() As ComprasFechaRow
            Return CType(Me.NewRow,ComprasFechaRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table creates passes through here, which is what makes the casts to
        ''' ComprasFechaRow in this class safe to perform.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComprasFechaRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ComprasFechaRow to the base table wherever it needs the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComprasFechaRow)
        End Function
        
        ''' <summary>
        ''' As in the other table, the base handler runs first and the typed event is raised only
        ''' when its backing delegate is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ComprasFechaRowChangedEvent) Is Nothing) Then
                RaiseEvent ComprasFechaRowChanged(Me, New ComprasFechaRowChangeEvent(CType(e.Row,ComprasFechaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ComprasFechaRowChangingEvent) Is Nothing) Then
                RaiseEvent ComprasFechaRowChanging(Me, New ComprasFechaRowChangeEvent(CType(e.Row,ComprasFechaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers run after the row is marked Deleted, so reading its current values here throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ComprasFechaRowDeletedEvent) Is Nothing) Then
                RaiseEvent ComprasFechaRowDeleted(Me, New ComprasFechaRowChangeEvent(CType(e.Row,ComprasFechaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row's values are still readable here, unlike in the Deleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ComprasFechaRowDeletingEvent) Is Nothing) Then
                RaiseEvent ComprasFechaRowDeleting(Me, New ComprasFechaRowChangeEvent(CType(e.Row,ComprasFechaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row immediately instead of marking it Deleted, so no pending delete remains
        ''' for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveComprasFechaRow(ByVal row As ComprasFechaRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on this class. It builds the same wildcard
        ''' sequence and namespace attribute as the InventarioMinimo version, differing only in the
        ''' tableTypeName value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsConection = New DsConection()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must match this class name exactly.
            attribute2.FixedValue = "ComprasFechaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Both table classes share this check against the same DataSet schema, so whichever
            ' table is serialized first adds the schema and later calls find the matching copy.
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
            ' Adds the DataSet schema only when no matching copy was found above; the complex type
            ' is returned to the caller either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
