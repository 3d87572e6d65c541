' Typed ADO.NET table classes nested in the DsProGenBo dataset. BoAAAPHMTempTrnDataTable holds
' rows keyed by the triple ValueDate, ExtFundCode and ExtStockCode, each mapped to three
' q-prefixed codes and one decimal. LorvoVexNavTwrrHstDataTable, shown through its constructors
' and column accessors, exposes a wide set of per-date value columns. In both classes, InitClass
' builds the columns on a fresh table, and InitVars re-binds the typed column fields by name after
' Clone or deserialization. Row events from the base DataTable are re-raised as typed events, and
' GetTypedTableSchema supplies an XML schema that adds the dataset schema to a schema set only
' when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class BoAAAPHMTempTrnDataTable
        Inherits TypedTableBase(Of BoAAAPHMTempTrnRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted, with the row already cast
        ''' to the typed row class; a handler that throws stops the deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row's state has become Deleted, so handlers can no
        ''' longer read the row's current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            ' Rows.Add checks the primary key and non-null rules set in InitClass, so a duplicate
            ' (ValueDate, ExtFundCode, ExtStockCode) triple throws ConstraintException. A row left
            ' with DBNull in any column throws NoNullAllowedException. A row that already belongs
            ' to a table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
            Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow, BoAAAPHMTempTrnRow)
            ' ItemArray assigns by position, so this order must match the column order created in
            ' InitClass: date, the two external codes, the three q codes, then the decimal.
            ' Swapping two string arguments still compiles but stores each value in the wrong
            ' column.
            Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
            ' Length limits are checked as the values are assigned; a qFundCode of 16 characters
            ' fails here against its MaxLength of 15, before the row reaches the table.
            rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
            ' If Add throws, the exception propagates and the filled row stays detached and is not
            ' returned.
            Me.Rows.Add(rowBoAAAPHMTempTrnRow)
            Return rowBoAAAPHMTempTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
            ' Date keys compare the full value, so a ValueDate carrying a time of day does not
            ' match a row stored at midnight; string keys follow the table's CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}), BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema (columns and constraints) but not the rows, and
            ' creates the new table through CreateInstance, which is why this cast to the typed
            ' class succeeds.
            Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone, BoAAAPHMTempTrnDataTable)
            ' The clone's typed column fields start empty, so InitVars must run here; without it
            ' every typed column accessor on the clone returns Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base class whenever it needs a new empty table of the same kind, for
            ' example in Clone and Copy, so that those copies keep the typed class.
            Return New BoAAAPHMTempTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
            Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExtUFV = MyBase.Columns("ExtUFV")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes each column's ItemArray position, which
            ' AddBoAAAPHMTempTrnRow relies on.
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCode)
            Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFV)
            ' The final True makes these three columns the table's PrimaryKey. That enables
            ' Rows.Find in FindByValueDateExtFundCodeExtStockCode and rejects two rows with the
            ' same date and external code pair.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, True))
            Me.columnValueDate.AllowDBNull = False
            Me.columnExtFundCode.AllowDBNull = False
            ' MaxLength limits differ per column: 50 for the external codes and qStockCode, 15 for
            ' qFundCode, 20 for qCPCode.
            Me.columnExtFundCode.MaxLength = 50
            Me.columnExtStockCode.AllowDBNull = False
            Me.columnExtStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = False
            Me.columnqStockCode.MaxLength = 50
            Me.columnqCPCode.AllowDBNull = False
            Me.columnqCPCode.MaxLength = 20
            ' No column gets a default value, so a row from NewRow holds DBNull everywhere and
            ' every column must be set before the row is added.
            Me.columnExtUFV.AllowDBNull = False
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
            ' Returns a detached row with this table's schema; it joins the table only through
            ' AddBoAAAPHMTempTrnRow or Rows.Add.
            Return CType(Me.NewRow, BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this to create each row, so every row of this table is a
            ' BoAAAPHMTempTrnRow and the casts in the add and new-row methods cannot fail.
            Return New BoAAAPHMTempTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds, so typed arrays of rows, for
            ' example from Select, can be created.
            Return GetType(BoAAAPHMTempTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, then typed subscribers get
            ' the same row and action (Add, Change, Delete, Commit and so on).
            MyBase.OnRowChanged(e)
            RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row, BoAAAPHMTempTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is applied; an exception from either the untyped or the typed
            ' handler cancels the change.
            RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row, BoAAAPHMTempTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already in the Deleted state here, so handlers should use only its
            ' original version or its state.
            RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row, BoAAAPHMTempTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting handlers still see the row's current values, which are gone by the time the
            ' Deleted event fires.
            RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row, BoAAAPHMTempTrnRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
            ' Rows.Remove deletes and accepts in one step, so the row leaves the table without a
            ' Deleted state and change tracking will not report it as a deletion. The deleting and
            ' deleted events still fire.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset is created only to read its Namespace and its serializable schema; it
            ' holds no rows.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so the sequence accepts any
            ' number of schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known
            ' and skips it otherwise.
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
            attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for the same target namespace, each one is written out
            ' and compared byte for byte with the dataset schema. A match returns at once, so the
            ' same schema is not added a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate is written into
                    ' s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so a longer earlier schema cannot
                        ' leave trailing bytes in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Serialized forms of different lengths cannot be equal, so the byte loop
                        ' runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Both positions advance together as bytes are read; the loop stops at
                            ' the first unequal pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the type is returned
                            ' without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate matched, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexNavTwrrHstDataTable
        Inherits TypedTableBase(Of LorvoVexNavTwrrHstRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Creates an empty table with its own name; InitClass runs between BeginInit and
            ' EndInit so column and constraint setup is finished as one initialization step.
            MyBase.New
            Me.TableName = "LorvoVexNavTwrrHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table and creates no columns or
            ' rows. It reads table.DataSet, so the source table must belong to a dataset.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value; otherwise this table keeps inheriting from the dataset it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, rather than by
            ' object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, after which
            ' InitVars binds the typed column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Each accessor below returns a field bound by InitClass or InitVars, so all of
                ' them return Nothing on a clone or deserialized table until InitVars has run.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastValueDateColumn() As DataColumn
            Get
                ' LastValueDate and ValueDate are separate columns, so a row can carry two dates
                ' that callers read independently.
                Return Me.columnLastValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostColumn() As DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccMVColumn() As DataColumn
            Get
                Return Me.columnAccMV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalColumn() As DataColumn
            Get
                Return Me.columnCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncomeWDLColumn() As DataColumn
            Get
                Return Me.columnIncomeWDL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVNAVColumn() As DataColumn
            Get
                ' The LV-prefixed accessors return columns apart from NAV and Capital; each name
                ' maps to its own field.
                Return Me.columnLVNAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LVCapitalColumn() As DataColumn
            Get
                Return Me.columnLVCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRColumn() As DataColumn
            Get
                Return Me.columnTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRColumn() As DataColumn
            Get
                Return Me.columnNetTWRR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRPriceColumn() As DataColumn
            Get
                Return Me.columnTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpensesColumn() As DataColumn
            Get
                Return Me.columnExpenses
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpExpColumn() As DataColumn
            Get
                Return Me.columnImpExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVColumn() As DataColumn
            Get
                ' The EAV, EVG, EAVLst and EAVTWRRPrice accessors set a four-column pattern that
                ' repeats below for the B, C and D prefixes.
                Return Me.columnEAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EVGColumn() As DataColumn
            Get
                Return Me.columnEVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVLstColumn() As DataColumn
            Get
                Return Me.columnEAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnEAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVColumn() As DataColumn
            Get
                ' Same four-column pattern as the EAV group, for the B prefix.
                Return Me.columnBAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BVGColumn() As DataColumn
            Get
                Return Me.columnBVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVLstColumn() As DataColumn
            Get
                Return Me.columnBAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnBAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVColumn() As DataColumn
            Get
                ' Same four-column pattern, for the C prefix.
                Return Me.columnCAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CVGColumn() As DataColumn
            Get
                Return Me.columnCVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVLstColumn() As DataColumn
            Get
                Return Me.columnCAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnCAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVColumn() As DataColumn
            Get
                ' Same four-column pattern, for the D prefix; its four accessors end the lettered
                ' groups.
                Return Me.columnDAV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DVGColumn() As DataColumn
            Get
                Return Me.columnDVG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVLstColumn() As DataColumn
            Get
                Return Me.columnDAVLst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAVTWRRPriceColumn() As DataColumn
            Get
                Return Me.columnDAVTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTWRRPriceColumn() As DataColumn
            Get
                ' NetTWRRPrice is a column apart from TWRRPrice and NetTWRR, and each has its own
                ' accessor and field.
                Return Me.columnNetTWRRPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                ' KeyInDate is the last column accessor; like the others, it returns a column that
                ' DataRow indexers can use without a lookup by name.
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
