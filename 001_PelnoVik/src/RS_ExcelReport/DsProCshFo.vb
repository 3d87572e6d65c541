' Defines a DataSet subclass and its nested typed table, which holds rows of fifteen columns keyed
' by a decimal identifier. Each column's type, nullability and length limit is fixed once in the
' table's setup. Typed column properties, a typed indexer, add, find and remove helpers, and typed
' row events sit on top of the base DataTable. Column references are cached in fields. A new table
' fills them while it builds its columns. A cloned or deserialized table fills them by looking the
' columns up by name. The shared schema method lets XML serialization describe the dataset, adding
' its schema to a schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        ''' <summary>
        ''' Builds a complex type whose only particle is a sequence holding one wildcard for the
        ''' dataset's namespace. It adds the dataset schema to xs only when no byte-identical schema
        ''' with the same target namespace is already registered. Either way the same wildcard type
        ''' is returned, so repeated calls with one set do not register the schema twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A temporary instance is created only so its namespace and serializable schema can be
            ' read; it is not kept.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The wildcard accepts any element from the dataset's namespace, so the real structure
            ' is described by the schema added to xs rather than by this type.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when the set already holds schemas under this
            ' target namespace; otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once, and each candidate schema is then
                    ' written to s2 for comparison against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the bytes of the previous candidate, so its length
                        ' and contents reflect only the schema being tested now.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths cannot match, so the byte loop runs
                        ' only when the lengths are equal; both streams are rewound first because
                        ' writing left them at their ends.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads one byte from each stream and stops at the end of s1
                            ' or at the first mismatch. With two 120-byte schemas that first
                            ' differ at index 49, reading that pair leaves s1.Position at 50,
                            ' which is not 120, so this candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in the set and the method returns without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte; a
            ' differing schema with the same target namespace stays in the set alongside this one.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenCashProjectionDataTable
            Inherits System.Data.TypedTableBase(Of sp_GenCashProjectionRow)
            
            ''' <summary>
            ''' Cached column references. InitClass assigns them while building a new table, and
            ''' InitVars reassigns them by name after cloning or deserialization. The typed column
            ''' properties and the code below read these fields rather than looking columns up each
            ''' time.
            ''' </summary>
            Private columnqCshID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnSetDate As DataColumn
            
            Private columnClearDate As DataColumn
            
            Private columnAmountFC As DataColumn
            
            Private columnType As DataColumn
            
            Private columnNAVFlag As DataColumn
            
            Private columnqTranID As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnSettlementLegFlag As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnAmountSC As DataColumn
            
            ''' <summary>
            ''' Sets the table name and builds all columns and constraints. InitClass runs between
            ''' BeginInit and EndInit, so the table is in its initializing state while the schema is
            ''' assembled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenCashProjection"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table and creates no columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' parent DataSet's values. table.DataSet is dereferenced directly, so the source table
            ''' must belong to a DataSet or these comparisons throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor restores the columns from the
            ''' serialized data, and InitVars then binds the cached fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshIDColumn() As DataColumn
                Get
                    Return Me.columnqCshID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SetDateColumn() As DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearDateColumn() As DataColumn
                Get
                    Return Me.columnClearDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountFCColumn() As DataColumn
                Get
                    Return Me.columnAmountFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVFlagColumn() As DataColumn
                Get
                    Return Me.columnNAVFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranIDColumn() As DataColumn
                Get
                    Return Me.columnqTranID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementLegFlagColumn() As DataColumn
                Get
                    Return Me.columnSettlementLegFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountSCColumn() As DataColumn
                Get
                    Return Me.columnAmountSC
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count. It is hidden from designer property browsing by the
            ''' Browsable(false) attribute.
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
            ''' Casts the base row at the given position to the typed row. An index outside zero to
            ''' Count minus one throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionRow
                Get
                    Return CType(Me.Rows(index),sp_GenCashProjectionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the OnRow overrides further down, wrapping
            ''' the base row event arguments in the typed event object.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionRowChanging As sp_GenCashProjectionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionRowChanged As sp_GenCashProjectionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionRowDeleting As sp_GenCashProjectionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionRowDeleted As sp_GenCashProjectionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row object that already exists; it must come from this table's NewRow or
            ''' Newsp_GenCashProjectionRow, since the Rows collection rejects rows built for another
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionRow(ByVal row As sp_GenCashProjectionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values and adds it in one step. The array order must match the
            ''' column order set up in InitClass. The first slot is Nothing for qCshID, so the
            ''' auto-increment assigns the key: in a fresh table the first added row gets -1 and the
            ''' second -2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionRow(ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal ClearDate As Date, ByVal AmountFC As Double, ByVal Type As String, ByVal NAVFlag As Short, ByVal qTranID As String, ByVal StockCycle As Integer, ByVal qTrnCode As String, ByVal SettlementLegFlag As Integer, ByVal qCPCode As String, ByVal FundName As String, ByVal AmountSC As Double) As sp_GenCashProjectionRow
                Dim rowsp_GenCashProjectionRow As sp_GenCashProjectionRow = CType(Me.NewRow,sp_GenCashProjectionRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, qFundCode, StockCurrency, SetDate, ClearDate, AmountFC, Type, NAVFlag, qTranID, StockCycle, qTrnCode, SettlementLegFlag, qCPCode, FundName, AmountSC}
                rowsp_GenCashProjectionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenCashProjectionRow)
                Return rowsp_GenCashProjectionRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key, which exists because InitClass registers the
            ''' qCshID unique constraint as primary key. It returns Nothing when no row has that
            ''' key, and the result is cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshID(ByVal qCshID As Decimal) As sp_GenCashProjectionRow
                Return CType(Me.Rows.Find(New Object() {qCshID}),sp_GenCashProjectionRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows into an instance made by
            ''' CreateInstance. InitVars then rebinds the cached fields to the copy's own columns,
            ''' so the typed properties of the clone refer to the clone's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GenCashProjectionDataTable = CType(MyBase.Clone,sp_GenCashProjectionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable when it needs a new instance, such as during Clone, so
            ''' the result is this typed table rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GenCashProjectionDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing collection. A name not present in the
            ''' table leaves the corresponding field as Nothing, and later use of that typed
            ''' property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqCshID = MyBase.Columns("qCshID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnClearDate = MyBase.Columns("ClearDate")
                Me.columnAmountFC = MyBase.Columns("AmountFC")
                Me.columnType = MyBase.Columns("Type")
                Me.columnNAVFlag = MyBase.Columns("NAVFlag")
                Me.columnqTranID = MyBase.Columns("qTranID")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnSettlementLegFlag = MyBase.Columns("SettlementLegFlag")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnAmountSC = MyBase.Columns("AmountSC")
            End Sub
            
            ''' <summary>
            ''' Creates the fifteen columns in a fixed order. That order defines the ItemArray
            ''' positions relied on by the value-based add overload, so inserting or reordering a
            ''' column here requires the same change in that array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCshID = New DataColumn("qCshID", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnSetDate = New DataColumn("SetDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnClearDate = New DataColumn("ClearDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearDate)
                Me.columnAmountFC = New DataColumn("AmountFC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountFC)
                Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnNAVFlag = New DataColumn("NAVFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVFlag)
                Me.columnqTranID = New DataColumn("qTranID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnSettlementLegFlag = New DataColumn("SettlementLegFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementLegFlag)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnAmountSC = New DataColumn("AmountSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountSC)
                ' The final argument true makes this unique constraint the table's primary key,
                ' which Rows.Find in FindByqCshID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshID}, true))
                ' With seed -1 and step -1, keys generated locally run -1, -2, -3 and so on, so
                ' they stay negative and never collide with one another inside the table.
                Me.columnqCshID.AutoIncrement = true
                Me.columnqCshID.AutoIncrementSeed = -1
                Me.columnqCshID.AutoIncrementStep = -1
                Me.columnqCshID.AllowDBNull = false
                ' ReadOnly prevents changing the key once a row is attached, so callers must let
                ' the auto-increment supply it rather than set it.
                Me.columnqCshID.ReadOnly = true
                Me.columnqCshID.Unique = true
                ' Every column after the key also disallows DBNull, so a row missing any of these
                ' values is rejected when it is added. The MaxLength limits below reject longer
                ' strings; for example, a four-character value for the three-character
                ' StockCurrency column throws on assignment.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnStockCurrency.AllowDBNull = false
                Me.columnStockCurrency.MaxLength = 3
                Me.columnSetDate.AllowDBNull = false
                Me.columnClearDate.AllowDBNull = false
                Me.columnAmountFC.AllowDBNull = false
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 30
                Me.columnNAVFlag.AllowDBNull = false
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.MaxLength = 19
                Me.columnStockCycle.AllowDBNull = false
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnSettlementLegFlag.AllowDBNull = false
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnAmountSC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new detached typed row with the auto-incremented key assigned. It does not
            ''' join the table until it is passed to Addsp_GenCashProjectionRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionRow() As sp_GenCashProjectionRow
                Return CType(Me.NewRow,sp_GenCashProjectionRow)
            End Function
            
            ''' <summary>
            ''' Overriding this makes every NewRow call on this table produce the typed row class
            ''' instead of a plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenCashProjectionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that row arrays and row creation
            ''' use it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenCashProjectionRow)
            End Function
            
            ''' <summary>
            ''' Lets the base raise the untyped RowChanged event first, then raises the typed event
            ''' only if a handler is attached, since the event backing field is Nothing without
            ''' subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionRowChanged(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed; an exception thrown by a handler propagates
            ''' out of the change that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionRowChanging(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Deleted event is raised after the base processing, using the same
            ''' subscriber check as the other overrides.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionRowDeleted(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, with the row still readable by handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionRowDeleting(Me, New sp_GenCashProjectionRowChangeEvent(CType(e.Row,sp_GenCashProjectionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike calling Delete on
            ''' the row, which keeps it in the table marked as deleted for change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionRow(ByVal row As sp_GenCashProjectionRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
