' Typed ADO.NET tables nested in the DsProGenFo dataset. FENNODEX_AIMS_CorpActionDataTable holds
' six columns and wraps the plain DataTable row API with typed add, new, remove and indexer
' members and typed row events. Each table class can describe itself for XML serialization through
' GetTypedTableSchema, which builds a wildcard complex type and adds the dataset schema to the
' caller's schema set unless a byte-identical copy is already there. A new table sets TableName
' and then creates its columns in InitClass between BeginInit and EndInit. Clone and
' deserialization instead call InitVars, which rebinds the column fields by name, so column names
' and fields must stay in step.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Common
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClntPrd2DataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_MstClntPrd2Row)
            
            ''' <summary>
            ''' Builds the XML schema type used to serialize this table: a sequence of an optional,
            ''' repeatable wildcard from the XML Schema namespace followed by a required diffgram
            ''' wildcard, plus fixed namespace and tableTypeName attributes. It also adds the
            ''' dataset's schema to xs unless xs already holds one whose serialized bytes match
            ''' exactly. The same type object is returned either way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenFo instance supplies both the namespace and the full schema, so
                ' no row data from any existing dataset is involved.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema element be
                ' absent or appear any number of times. Lax processing validates its contents only
                ' when a matching declaration is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element
                ' must follow the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset's namespace, so an instance that
                ' carries a different value does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName lets a reader tell which typed table class the element
                ' represents.
                attribute2.FixedValue = "SELDALIX_MstClntPrd2DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when xs already has at least one schema in
                ' the same target namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is then
                        ' serialized into s2 so the two can be compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 discards the previous candidate's bytes, so a shorter
                            ' schema is not compared against leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter, because schemas of different sizes
                            ' cannot be identical. Only equal-length pairs get the byte walk.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step until s1 runs out or a byte
                                ' differs. For example, two 900-byte schemas that differ at byte
                                ' 40 stop with s1.Position at 40 or 41, short of 900.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The method
                                ' returns without adding, so xs is not given a second copy of the
                                ' same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte. The
                ' dataset schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FENNODEX_AIMS_CorpActionDataTable
            Inherits System.Data.TypedTableBase(Of FENNODEX_AIMS_CorpActionRow)
            
            ''' <summary>
            ''' Column fields shared by the Column properties, InitVars and InitClass. They stay
            ''' Nothing until one of those two initializers has run.
            ''' </summary>
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnPayDate As System.Data.DataColumn
            
            ''' <summary>
            ''' UnitFaceValue is a Decimal column, while TranPrice below is a Double column. Values
            ''' mixing the two are converted when combined.
            ''' </summary>
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnTranPrice As System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the name first, then creates the columns. BeginInit and EndInit make the column
            ''' setup happen as one initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_CorpAction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table; no columns or rows are
            ''' copied. CaseSensitive, Locale and Namespace are copied only where they differ from
            ''' the source's dataset, so matching values keep following whichever dataset this table
            ''' joins. table.DataSet must not be Nothing, or the comparisons throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. A source table with the same culture name
                ' as its dataset leaves Locale unset here.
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
            ''' Deserialization path: the base constructor restores the columns from info, so
            ''' InitVars only rebinds the fields. Calling InitClass here would try to add columns
            ''' whose names already exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object, for example for use in Select filters or typed indexing.
            ''' It is Nothing if neither initializer has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids. The value always equals Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast throws InvalidCastException if a stored row is not the typed row class. An
            ''' index outside 0 to Count-1 throws from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CorpActionRow
                Get
                    Return CType(Me.Rows(index),FENNODEX_AIMS_CorpActionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised from the OnRow overrides, always after the
            ''' base handlers and only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanging As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanged As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleting As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleted As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewFENNODEX_AIMS_CorpActionRow on this table. Rows.Add
            ''' throws if the row belongs to another table or is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed by position into the ItemArray, so argument order must match
            ''' column order. For example, UnitFaceValue 100D goes to column index 3 and TranPrice
            ''' 12.5 to index 5. A qFundCode over 15 characters is rejected on assignment, before
            ''' the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_CorpActionRow(ByVal TradeDate As Date, ByVal qStockCode As String, ByVal PayDate As Date, ByVal UnitFaceValue As Decimal, ByVal qFundCode As String, ByVal TranPrice As Double) As FENNODEX_AIMS_CorpActionRow
                ' NewRow returns a detached typed row with column defaults. It joins the table
                ' only at Rows.Add.
                Dim rowFENNODEX_AIMS_CorpActionRow As FENNODEX_AIMS_CorpActionRow = CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
                Dim columnValuesArray() As Object = New Object() {TradeDate, qStockCode, PayDate, UnitFaceValue, qFundCode, TranPrice}
                rowFENNODEX_AIMS_CorpActionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFENNODEX_AIMS_CorpActionRow)
                Return rowFENNODEX_AIMS_CorpActionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema.
                ' InitVars then points the copy's column fields at the copy's own columns rather
                ' than this table's.
                Dim cln As FENNODEX_AIMS_CorpActionDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CorpActionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy use this factory, so copies are this typed class and the
            ''' cast in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New FENNODEX_AIMS_CorpActionDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name. A name missing from Columns leaves the matching field
            ''' Nothing rather than throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order: TradeDate, qStockCode, PayDate, UnitFaceValue,
                ' qFundCode, TranPrice. The ItemArray built in AddFENNODEX_AIMS_CorpActionRow
                ' depends on this order.
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnPayDate = New System.Data.DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTranPrice = New System.Data.DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                ' Five columns reject DBNull; only qStockCode accepts it. MaxLength caps
                ' qStockCode at 50 and qFundCode at 15 characters, so a 16-character fund code is
                ' refused.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnPayDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnTranPrice.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. Pass it to AddFENNODEX_AIMS_CorpActionRow(row) or
            ''' Rows.Add to put it in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_CorpActionRow() As FENNODEX_AIMS_CorpActionRow
                Return CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Makes NewRow return the typed row class, which the casts in
                ' NewFENNODEX_AIMS_CorpActionRow and AddFENNODEX_AIMS_CorpActionRow rely on.
                Return New FENNODEX_AIMS_CorpActionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class so that base methods building row arrays, such as
            ''' Select, create arrays of that class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FENNODEX_AIMS_CorpActionRow)
            End Function
            
            ''' <summary>
            ''' Standard RowChanged subscribers run first, then the typed event. The Nothing check
            ''' skips building event arguments when no one is listening.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanged(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed to the row. An exception thrown by a typed
            ''' handler here stops the change, as with the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanging(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after deletion. The row is then in the Deleted state, so its current values can
            ''' no longer be read, only its Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleted(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked Deleted, while its current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleting(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once. No deletion is left
            ''' pending for a later update to a database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same procedure as the one in SELDALIX_MstClntPrd2DataTable, differing only in the
            ''' fixed tableTypeName. It still adds the whole dataset schema, not just this table's
            ''' part.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FENNODEX_AIMS_CorpActionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Schemas(namespace) returns every schema in the set with that target
                        ' namespace. Each one is checked in turn, and the first exact match ends
                        ' the method.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The walk stops at the first differing byte. For two 1200-byte
                                ' schemas that differ only in the last byte, s1 ends at position
                                ' 1200 with bytes still unequal, so no match is reported.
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
                ' The schema is added whenever no identical copy was found. This also covers a
                ' different schema already registered under the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            ''' <summary>
            ''' Same construction order as FENNODEX_AIMS_CorpActionDataTable: the name is set first,
            ''' then the columns are created in InitClass between BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_MstJointAcct"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
