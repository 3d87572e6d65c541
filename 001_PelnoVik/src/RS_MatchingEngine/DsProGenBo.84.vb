' Defines part of a strongly typed DataTable for a stored-procedure result with thirteen columns,
' and the start of a second typed table. The column fields behind the accessor properties are
' filled in two ways: InitClass creates the columns and adds them, while InitVars looks up columns
' that already exist by name, as it does after Clone. Rows are created through NewRowFromBuilder,
' so every row in Rows is the typed row class, and the row-event overrides depend on that when
' they cast before raising typed events. GetTypedTableSchema builds the XML schema type used for
' serialization and registers the dataset schema in the caller's schema set unless a matching one
' is found.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Returns the cached column field rather than searching Columns by name each time, so it
        ''' is Nothing until InitClass or InitVars has assigned it. The other column properties
        ''' below follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Portfolio_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfolio_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SedolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CusipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCusip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Security_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        ''' <summary>
        ''' Weight is a string column limited to one character by InitClass, not a numeric column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        ''' <summary>
        ''' Market Price is stored as Double, while Position and Cost Price are Decimal, so mixing
        ''' them in arithmetic needs an explicit conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Market_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarket_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cost_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property As_of_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAs_of_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property New_ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNew_Classification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Portfolio_Name_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfolio_Name_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked Deleted until
                ' AcceptChanges is called, so this can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates every row as this type; an
                ' index outside 0 to Count - 1 throws from the underlying row collection.
                Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            ' Adds a row made by Newsp_GetBloombergIntegrationPositionRow; adding a row that
            ' already belongs to a table throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetBloombergIntegrationPositionRow(ByVal Portfolio_Name As String, ByVal ISIN As String, ByVal Security As String, ByVal Sedol As String, ByVal Cusip As String, ByVal Security_Name As String, ByVal Position As Decimal, ByVal Weight As String, ByVal Market_Price As Double, ByVal Cost_Price As Decimal, ByVal As_of_Date As Date, ByVal New_Classification As String, ByVal Portfolio_Name_2 As String) As sp_GetBloombergIntegrationPositionRow
            ' Builds a detached row first so all values can be assigned before the row joins the
            ' table, even though every column is marked read-only.
            Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            ' The array order must match the column order created in InitClass: index 0 is
            ' Portfolio Name, 6 is Position, 10 is As of Date and 12 is Portfolio Name 2. Swapping
            ' two arguments stores them in the wrong columns or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
            ' String values longer than a column's MaxLength are rejected here; for example, a
            ' two-character Weight such as "AB" exceeds its limit of 1.
            rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
            ' The row becomes part of the table only at this point, and RowChanging and RowChanged
            ' fire with an Add action.
            Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
            Return rowsp_GetBloombergIntegrationPositionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, and
            ' InitVars then rebinds the column fields to the clone's own columns so its typed
            ' properties do not point at this table's columns.
            Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone and Copy so that they produce this typed table rather than
            ' a plain DataTable, which is why the cast in Clone succeeds.
            Return New sp_GetBloombergIntegrationPositionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by its exact name, including spaces, so "Portfolio Name" maps
            ' to columnPortfolio_Name. A name that does not match leaves the field Nothing.
            Me.columnPortfolio_Name = MyBase.Columns("Portfolio Name")
            Me.columnISIN = MyBase.Columns("ISIN")
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnSedol = MyBase.Columns("Sedol")
            Me.columnCusip = MyBase.Columns("Cusip")
            Me.columnSecurity_Name = MyBase.Columns("Security Name")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnMarket_Price = MyBase.Columns("Market Price")
            Me.columnCost_Price = MyBase.Columns("Cost Price")
            Me.columnAs_of_Date = MyBase.Columns("As of Date")
            Me.columnNew_Classification = MyBase.Columns("New Classification")
            Me.columnPortfolio_Name_2 = MyBase.Columns("Portfolio Name 2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column creation order sets the ordinals that ItemArray relies on, from 0 for
            ' Portfolio Name through 12 for Portfolio Name 2. Position and Cost Price are Decimal,
            ' Market Price is Double, As of Date is Date, and the rest are String.
            Me.columnPortfolio_Name = New Global.System.Data.DataColumn("Portfolio Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfolio_Name)
            Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN)
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnSedol = New Global.System.Data.DataColumn("Sedol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedol)
            Me.columnCusip = New Global.System.Data.DataColumn("Cusip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusip)
            Me.columnSecurity_Name = New Global.System.Data.DataColumn("Security Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity_Name)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnMarket_Price = New Global.System.Data.DataColumn("Market Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarket_Price)
            Me.columnCost_Price = New Global.System.Data.DataColumn("Cost Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost_Price)
            Me.columnAs_of_Date = New Global.System.Data.DataColumn("As of Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAs_of_Date)
            Me.columnNew_Classification = New Global.System.Data.DataColumn("New Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNew_Classification)
            Me.columnPortfolio_Name_2 = New Global.System.Data.DataColumn("Portfolio Name 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfolio_Name_2)
            ' Every column is read-only, so values are set only while a row is detached, as in the
            ' Add overload. MaxLength applies to string columns only, which is why Position, the
            ' prices and the date have none.
            Me.columnPortfolio_Name.ReadOnly = true
            Me.columnPortfolio_Name.MaxLength = 50
            Me.columnISIN.ReadOnly = true
            Me.columnISIN.MaxLength = 50
            Me.columnSecurity.ReadOnly = true
            Me.columnSecurity.MaxLength = 50
            Me.columnSedol.ReadOnly = true
            Me.columnSedol.MaxLength = 50
            Me.columnCusip.ReadOnly = true
            Me.columnCusip.MaxLength = 50
            Me.columnSecurity_Name.ReadOnly = true
            Me.columnSecurity_Name.MaxLength = 50
            Me.columnPosition.ReadOnly = true
            Me.columnWeight.ReadOnly = true
            ' Weight allows a single character, New Classification 16 and Portfolio Name 2 67,
            ' compared with 50 for the other text columns.
            Me.columnWeight.MaxLength = 1
            Me.columnMarket_Price.ReadOnly = true
            Me.columnCost_Price.ReadOnly = true
            Me.columnAs_of_Date.ReadOnly = true
            Me.columnNew_Classification.ReadOnly = true
            Me.columnNew_Classification.MaxLength = 16
            Me.columnPortfolio_Name_2.ReadOnly = true
            Me.columnPortfolio_Name_2.MaxLength = 67
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
            ' The returned row is detached: it has the table's schema but is not in Rows until it
            ' is passed to Addsp_GetBloombergIntegrationPositionRow.
            Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes NewRow and data loading create the typed row class, which the
            ' casts in Item, Clone and the row events rely on.
            Return New sp_GetBloombergIntegrationPositionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type it holds, keeping it consistent with
            ' NewRowFromBuilder.
            Return GetType(sp_GetBloombergIntegrationPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable subscribers are notified before
            ' typed ones. The null check only skips creating the event-args object when nothing is
            ' subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is applied; e.Action shows whether this is an add, change or
            ' other operation.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after a row is marked Deleted; the row is still in Rows until changes are
            ' accepted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before a row is marked Deleted, with the same typed wrapping as the other row
            ' events.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it Deleted,
            ' so no deletion remains in the change tracking for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type describes the table's XML as any XSD element followed by one diffgram
            ' element, with fixed attributes that record the dataset namespace and this table's
            ' type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value that means unbounded for MaxOccurs, so any number of
            ' schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required; MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetBloombergIntegrationPositionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for the same target namespace does the code
            ' look for a duplicate before adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate in the set
                    ' is then serialized into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 lets one stream be reused for every candidate, so bytes from
                        ' an earlier schema never remain in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips a candidate cheaply; for example, 1200 bytes
                        ' against 1180 bytes is never compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first unequal byte
                            ' pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the set already has
                            ' this schema and the type is returned without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with the namespace exists or none of them matched, so the
            ' dataset schema is added once.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
        
        ''' <summary>
        ''' Sets the table name before building columns, and brackets InitClass with BeginInit and
        ''' EndInit so the columns are set up as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetMstDistinctByFundStockMasterID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset, so values the table merely inherits stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their names, such as "en-US", rather than by object
            ' reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied because the dataset has no matching
            ' setting to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from serialized data, and
            ' InitVars then binds the column fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column field as it currently stands, which is Nothing until
                ' something assigns it.
                Return Me.columnqFundCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
