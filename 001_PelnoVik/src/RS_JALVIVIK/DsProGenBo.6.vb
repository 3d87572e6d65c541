' Defines two typed tables nested in the DsProGenBo dataset. The first is keyed on HistoryDate and
' holds a fund code and two decimal totals; the second holds a fund code, a currency code and a
' decimal amount, with no key. InitClass creates each table's columns and rules, and InitVars
' rebinds the column fields by name after cloning (and, for the second table, after
' deserialization), so the column names in both methods must stay identical. Rows come from
' NewRow, which routes through NewRowFromBuilder to the typed row class, and row changes pass
' through overridden handlers that re-raise typed events. The shared GetTypedTableSchema describes
' a table for XML serialization and adds the dataset's schema to the caller's schema set only when
' no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pGetTotFVByFundByDateDataTable
        Inherits TypedTableBase(Of pGetTotFVByFundByDateRow)
        
        ''' <summary>
        ''' The array order must match the order in which InitClass adds columns (HistoryDate,
        ''' qFundCode, TotFaceValue, TotCostFC), or values land in the wrong columns or fail type
        ''' conversion. Because HistoryDate is the primary key, adding a second row with the same
        ''' date throws a ConstraintException and that row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetTotFVByFundByDateRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal TotFaceValue As Decimal, ByVal TotCostFC As Decimal) As pGetTotFVByFundByDateRow
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
            ' succeeds.
            Dim rowpGetTotFVByFundByDateRow As pGetTotFVByFundByDateRow = CType(Me.NewRow,pGetTotFVByFundByDateRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, TotFaceValue, TotCostFC}
            ' The row is still detached here, so constraint checks such as the unique date run
            ' only when it is added below.
            rowpGetTotFVByFundByDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetTotFVByFundByDateRow)
            ' Returns the same instance that now sits in the table, so the caller can keep working
            ' with it.
            Return rowpGetTotFVByFundByDateRow
        End Function
        
        ''' <summary>
        ''' Relies on the primary key set up in InitClass; when no row has that date, Rows.Find
        ''' returns Nothing and the cast passes Nothing through rather than throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDate(ByVal HistoryDate As Date) As pGetTotFVByFundByDateRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate}),pGetTotFVByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies structure and constraints but no rows, creating the copy
            ' through CreateInstance so it has this typed class.
            Dim cln As pGetTotFVByFundByDateDataTable = CType(MyBase.Clone,pGetTotFVByFundByDateDataTable)
            ' Rebinds the column fields by name to the copy's own Columns collection, so typed
            ' accessors on the clone use the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base class whenever it needs a fresh empty instance, so copies keep
            ' this type rather than becoming plain DataTables.
            Return New pGetTotFVByFundByDateDataTable()
        End Function
        
        ''' <summary>
        ''' Column names here must match InitClass exactly; a name that is not found leaves its
        ''' field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTotFaceValue = MyBase.Columns("TotFaceValue")
            Me.columnTotCostFC = MyBase.Columns("TotCostFC")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTotFaceValue = New DataColumn("TotFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotFaceValue)
            Me.columnTotCostFC = New DataColumn("TotCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotCostFC)
            ' The final True makes this constraint the table's primary key, which
            ' FindByHistoryDate depends on through Rows.Find.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate}, true))
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnHistoryDate.Unique = true
            Me.columnqFundCode.AllowDBNull = false
            ' Setting a longer string raises an ArgumentException, so fund codes are limited to 15
            ' characters.
            Me.columnqFundCode.MaxLength = 15
            ' Both totals are marked read-only, so later assignments to rows that already hold an
            ' original version raise a ReadOnlyException.
            Me.columnTotFaceValue.ReadOnly = true
            Me.columnTotCostFC.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetTotFVByFundByDateRow() As pGetTotFVByFundByDateRow
            ' The row is returned detached; it joins the table only when passed to Rows.Add.
            Return CType(Me.NewRow,pGetTotFVByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, which is what makes every row of this table the typed
            ' row class.
            Return New pGetTotFVByFundByDateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(pGetTotFVByFundByDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the table's plain RowChanged event fires before the
            ' typed one.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, which avoids building
            ' event arguments for no listener.
            If (Not (Me.pGetTotFVByFundByDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundByDateRowChanged(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Fires before the change is committed; the typed event carries the same row and
            ' action as the base arguments.
            MyBase.OnRowChanging(e)
            If (Not (Me.pGetTotFVByFundByDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundByDateRowChanging(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is marked Deleted, so handlers reading its current values can
            ' fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pGetTotFVByFundByDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundByDateRowDeleted(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete takes effect, giving handlers a last look at the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pGetTotFVByFundByDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetTotFVByFundByDateRowDeleting(Me, New pGetTotFVByFundByDateRowChangeEvent(CType(e.Row,pGetTotFVByFundByDateRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetTotFVByFundByDateRow(ByVal row As pGetTotFVByFundByDateRow)
            ' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ' collection instead of staying behind in the Deleted state.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized on its own, and makes
        ''' sure the dataset's full schema is present in the set passed in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows any number of elements from the XML Schema namespace, zero
            ' or more, to hold an inline schema.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the DataSet diffgram namespace
            ' to carry the row data.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the serialized table to the dataset's namespace.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName lets a reader identify which typed table the XML belongs to.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pGetTotFVByFundByDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is used, since the table's columns are defined inside it.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only a schema set that already holds something in the same target namespace needs
            ' the duplicate check below; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' Writes the dataset schema once; each candidate schema is then written into
                    ' s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clears s2 so each candidate is compared on its own bytes rather than
                        ' appended to the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so only equal-length
                        ' pairs are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end. For example, with
                            ' two 10-byte schemas that differ at the fourth byte, the loop exits
                            ' with s1.Position at 4, which is not 10, so the next candidate is
                            ' tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte; adding
            ' it here is what later lookups in the set rely on.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexDailyTrialBalanceMstTBCheckDataTable
        Inherits TypedTableBase(Of LorvoVexDailyTrialBalanceMstTBCheckRow)
        
        ''' <summary>
        ''' These three fields are set by InitClass for a new table and by InitVars after cloning or
        ''' deserialization.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnTBAmt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Names the table first, so the typed dataset can locate it by this exact name.
            MyBase.New
            Me.TableName = "LorvoVexDailyTrialBalanceMstTBCheck"
            ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
            ' applied as one unit when EndInit runs.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's dataset, so matching values keep following whatever dataset this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, so only the
            ' fields need rebinding afterward.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Returns the field bound by InitClass or InitVars, which refers to this
                ' instance's own column.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBAmtColumn() As DataColumn
            Get
                Return Me.columnTBAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexDailyTrialBalanceMstTBCheckRow
            Get
                ' An index outside 0 to Count minus 1 makes Rows throw; the cast always succeeds
                ' because NewRowFromBuilder creates only typed rows.
                Return CType(Me.Rows(index),LorvoVexDailyTrialBalanceMstTBCheckRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexDailyTrialBalanceMstTBCheckRowChanging As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexDailyTrialBalanceMstTBCheckRowChanged As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexDailyTrialBalanceMstTBCheckRowDeleting As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexDailyTrialBalanceMstTBCheckRowDeleted As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal row As LorvoVexDailyTrialBalanceMstTBCheckRow)
            ' The row must come from this table's NewRow and must not already be in a table, or
            ' Rows.Add throws; with no primary key, duplicate values are accepted.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBAmt As Decimal) As LorvoVexDailyTrialBalanceMstTBCheckRow
            Dim rowLorvoVexDailyTrialBalanceMstTBCheckRow As LorvoVexDailyTrialBalanceMstTBCheckRow = CType(Me.NewRow,LorvoVexDailyTrialBalanceMstTBCheckRow)
            ' The order must match InitClass: qFundCode, qCurrencyCode, then TBAmt.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, TBAmt}
            rowLorvoVexDailyTrialBalanceMstTBCheckRow.ItemArray = columnValuesArray
            ' The not-null and length rules on both code columns are checked here, when the row is
            ' added.
            Me.Rows.Add(rowLorvoVexDailyTrialBalanceMstTBCheckRow)
            Return rowLorvoVexDailyTrialBalanceMstTBCheckRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the first table, the copy has structure but no rows, and InitVars rebinds its
            ' column fields.
            Dim cln As LorvoVexDailyTrialBalanceMstTBCheckDataTable = CType(MyBase.Clone,LorvoVexDailyTrialBalanceMstTBCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class build copies of this typed class during Clone.
            Return New LorvoVexDailyTrialBalanceMstTBCheckDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name here that differs from InitClass leaves the matching field Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnTBAmt = MyBase.Columns("TBAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' No constraint is added to this table, so Find-by-key lookups are not available and
            ' duplicate rows are allowed.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnTBAmt = New DataColumn("TBAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBAmt)
            ' Both codes are required, so adding a row with either code missing raises a
            ' NoNullAllowedException.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' Currency codes longer than three characters are rejected with an ArgumentException.
            Me.columnqCurrencyCode.MaxLength = 3
            ' TBAmt is read-only, so rows that already hold an original version refuse later
            ' changes to it.
            Me.columnTBAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexDailyTrialBalanceMstTBCheckRow() As LorvoVexDailyTrialBalanceMstTBCheckRow
            ' Returns a detached row whose defaults are not yet checked against the not-null
            ' rules; the checks run only on Add.
            Return CType(Me.NewRow,LorvoVexDailyTrialBalanceMstTBCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This ties every row this table creates to the typed row class, which the casts in
            ' Item and the Add methods rely on.
            Return New LorvoVexDailyTrialBalanceMstTBCheckRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(LorvoVexDailyTrialBalanceMstTBCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs before the typed event, as in the first table.
            MyBase.OnRowChanged(e)
            ' Event arguments are built only when a Changed handler is attached.
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowChanged(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
