' Defines the schema and typed access for two tables in the dsCALSAVOAccounting DataSet. The first
' table holds qFundCode, EOMDate and WrapFeePayDate keyed on qFundCode plus EOMDate; the second
' holds qFundCode, EOMDate and three fee pay-date columns. InitClass builds the columns and rules
' when a table is first created, and InitVars rebinds the column fields by name whenever the
' columns arrive another way, such as by Clone or deserialization. Rows pass through the Add, Find
' and Remove helpers, and the overridden row-event hooks relay each base DataTable notification as
' a typed event. GetTypedTableSchema describes the table to XML serialization and registers the
' dataset schema in the caller's schema set, adding it only when an identical copy is not already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
        Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging, before a proposed change is applied, so a handler that throws
        ''' blocks the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanging As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change has been accepted into the row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanged As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values are still readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleting As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state, so reading its current
        ''' values throws.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleted As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexWrapFeeAccrualTmpPmtRow(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow)
            ' The row must come from NewLorvoVexWrapFeeAccrualTmpPmtRow on this table and must not
            ' already be in a table. The key and length rules in InitClass are enforced here.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexWrapFeeAccrualTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal WrapFeePayDate As Date) As LorvoVexWrapFeeAccrualTmpPmtRow
            ' NewRow creates the row through NewRowFromBuilder, which is why the cast to the typed
            ' row cannot fail.
            Dim rowLorvoVexWrapFeeAccrualTmpPmtRow As LorvoVexWrapFeeAccrualTmpPmtRow = CType(Me.NewRow,LorvoVexWrapFeeAccrualTmpPmtRow)
            ' Values are matched by position to the column order set in InitClass: qFundCode
            ' first, then EOMDate, then WrapFeePayDate.
            Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, WrapFeePayDate}
            rowLorvoVexWrapFeeAccrualTmpPmtRow.ItemArray = columnValuesArray
            ' If another row already has the same qFundCode and EOMDate, this throws a
            ' ConstraintException and the new row is neither kept nor returned.
            Me.Rows.Add(rowLorvoVexWrapFeeAccrualTmpPmtRow)
            Return rowLorvoVexWrapFeeAccrualTmpPmtRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexWrapFeeAccrualTmpPmtRow
            ' Find only works because InitClass marks the unique constraint as the primary key,
            ' and it returns Nothing when no row matches. Date comparison is exact, so an EOMDate
            ' that carries a time of day will not match a stored value at midnight.
            Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexWrapFeeAccrualTmpPmtRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but it
            ' leaves the typed column fields unset.
            Dim cln As LorvoVexWrapFeeAccrualTmpPmtDataTable = CType(MyBase.Clone,LorvoVexWrapFeeAccrualTmpPmtDataTable)
            ' Without this rebinding, the column fields on the clone would stay Nothing, and any
            ' code that reads them would fail.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy rely on this override so that the result is this typed table and not
            ' a plain DataTable.
            Return New LorvoVexWrapFeeAccrualTmpPmtDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so renaming a column in InitClass without changing it
            ' here leaves the matching field as Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnEOMDate = MyBase.Columns("EOMDate")
            Me.columnWrapFeePayDate = MyBase.Columns("WrapFeePayDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' InitClass builds the schema from scratch. It runs only for a newly constructed
            ' table, while the other creation paths depend on InitVars instead.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnEOMDate = New DataColumn("EOMDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnWrapFeePayDate = New DataColumn("WrapFeePayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFeePayDate)
            ' Passing True makes this constraint the table's primary key. That key is what
            ' Rows.Find uses, and it rejects two rows with the same qFundCode and EOMDate.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' Assigning a qFundCode longer than 15 characters throws. For example, a 16-character
            ' code fails as soon as it is set, before the row is even added.
            Me.columnqFundCode.MaxLength = 15
            Me.columnEOMDate.AllowDBNull = false
            ' All three columns reject DBNull, so a row missing any value cannot be added to the
            ' table.
            Me.columnWrapFeePayDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexWrapFeeAccrualTmpPmtRow() As LorvoVexWrapFeeAccrualTmpPmtRow
            ' The row is created detached. It follows the table's schema but is not counted in
            ' Rows until it is added.
            Return CType(Me.NewRow,LorvoVexWrapFeeAccrualTmpPmtRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, which ties each row in the table to the
            ' typed row class.
            Return New LorvoVexWrapFeeAccrualTmpPmtRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type to use when it builds arrays of rows.
            Return GetType(LorvoVexWrapFeeAccrualTmpPmtRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event runs first, so plain DataTable RowChanged handlers fire before the
            ' typed LorvoVexWrapFeeAccrualTmpPmtRowChanged handlers.
            MyBase.OnRowChanged(e)
            ' Skipping the wrapper when nothing is subscribed avoids creating an event-args object
            ' for each change.
            If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowChanged(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The base handlers run first here too, so either set of handlers can throw to veto
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowChanging(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' After a delete, the row in e is in the Deleted state, so typed handlers must not
            ' read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowDeleted(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' This fires before the row is marked deleted, so its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexWrapFeeAccrualTmpPmtRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexWrapFeeAccrualTmpPmtRowDeleting(Me, New LorvoVexWrapFeeAccrualTmpPmtRowChangeEvent(CType(e.Row,LorvoVexWrapFeeAccrualTmpPmtRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexWrapFeeAccrualTmpPmtRow(ByVal row As LorvoVexWrapFeeAccrualTmpPmtRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no pending deletion is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The returned complex type describes the table's XML form as any XML Schema content
            ' plus a diffgram section.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MaxOccurs of Decimal.MaxValue is the unbounded count for the schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 means the diffgram section must be present in the XML.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexWrapFeeAccrualTmpPmtDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs only if no schema already there for the same
            ' target namespace is byte-for-byte identical.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is written once to s1 and then compared against each
                    ' candidate that is written to s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 before each candidate stops leftover bytes from an earlier,
                        ' longer schema from affecting the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte-by-byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first byte that differs or at the end of s1,
                            ' whichever comes first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when a match causes an early
                    ' return from the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This runs when no identical schema was found, including when xs has nothing for this
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
        Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
        
        ''' <summary>
        ''' The column fields below are set by InitClass or InitVars and are exposed through the
        ''' read-only Column properties.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnEOMDate As DataColumn
        
        Private columnMngFeePayDate As DataColumn
        
        Private columnTrusteeFeePayDate As DataColumn
        
        Private columnPerfFeePayDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit wrap InitClass so that the columns and their rules are applied
            ' together as one initialization.
            MyBase.New
            Me.TableName = "LorvoVexFeeAccrualEOMTmpPmt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor copies only the table-level settings from an existing table, not
            ' its columns. The source table must belong to a DataSet, because its settings are
            ' compared against that DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's DataSet, so matching values are left to come from whichever DataSet this
            ' table joins.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the columns from the serialized data, and InitVars
            ' then binds the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' This returns Nothing until InitClass or InitVars has run, which applies to every
                ' Column property here.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As DataColumn
            Get
                Return Me.columnEOMDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeePayDateColumn() As DataColumn
            Get
                Return Me.columnMngFeePayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeePayDateColumn() As DataColumn
            Get
                Return Me.columnTrusteeFeePayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PerfFeePayDateColumn() As DataColumn
            Get
                Return Me.columnPerfFeePayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows counted here include rows in the Deleted state that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualEOMTmpPmtRow
            Get
                ' An index outside the range from 0 to Count minus 1 throws, as the Rows
                ' collection does.
                Return CType(Me.Rows(index),LorvoVexFeeAccrualEOMTmpPmtRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This typed event is raised for a row in this table before a proposed change is applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanging As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
