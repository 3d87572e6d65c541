' Defines part of a typed DataSet with two nested table types whose rows are built by the tables'
' own factory methods, so every row can be cast to the typed row class. The first table keys its
' rows on a fund code plus an end-of-month date and carries three payment dates. Rows are created
' with NewRow, filled, added and looked up by that composite key, and every base row event is
' re-raised as a typed event after the base handler. GetTypedTableSchema serializes the dataset
' schema and compares it byte for byte with any schema of the same target namespace already in the
' set, adding it only when none match. The second table fixes its name in the constructor, copies
' selected settings from an existing table, or re-binds its column fields after deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMTmpPmtDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMTmpPmtRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base RowChanged handlers have run, carrying the
            ''' row cast to the typed row class and the action that changed it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowChanged As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the delete takes effect, so handlers can still read
            ''' the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleting As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the delete has taken effect, so the row's current
            ''' values may no longer be readable inside a handler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMTmpPmtRowDeleted As LorvoVexFeeAccrualEOMTmpPmtRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                ' The row must come from NewLorvoVexFeeAccrualEOMTmpPmtRow on this table and not
                ' already be added. A row owned by another table throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualEOMTmpPmtRow(ByVal qFundCode As String, ByVal EOMDate As Date, ByVal MngFeePayDate As Date, ByVal TrusteeFeePayDate As Date, ByVal PerfFeePayDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' class succeeds.
                Dim rowLorvoVexFeeAccrualEOMTmpPmtRow As LorvoVexFeeAccrualEOMTmpPmtRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
                ' Values are matched to columns by position, so this order must follow the column
                ' order in InitClass; reordering the columns without changing this array would
                ' silently swap same-typed values, such as the management and trustee pay dates.
                Dim columnValuesArray() As Object = New Object() {qFundCode, EOMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate}
                ' Setting ItemArray applies the column rules to each value, so a fund code longer
                ' than 15 characters throws here before the row is added.
                rowLorvoVexFeeAccrualEOMTmpPmtRow.ItemArray = columnValuesArray
                ' Adding enforces the fund code and EOM date primary key; a second row with the
                ' same pair throws a ConstraintException and is not added.
                Me.Rows.Add(rowLorvoVexFeeAccrualEOMTmpPmtRow)
                Return rowLorvoVexFeeAccrualEOMTmpPmtRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeEOMDate(ByVal qFundCode As String, ByVal EOMDate As Date) As LorvoVexFeeAccrualEOMTmpPmtRow
                ' Key values must follow the primary key order from InitClass, fund code first and
                ' then date. Dates compare exactly, so 31 Jan at 00:00 does not find a row stored
                ' as 31 Jan at 12:00; Nothing is returned when no row matches.
                Return CType(Me.Rows.Find(New Object() {qFundCode, EOMDate}),LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, and
                ' InitVars then re-binds the column fields to the clone's own columns so they do
                ' not point at the original table's columns.
                Dim cln As LorvoVexFeeAccrualEOMTmpPmtDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMTmpPmtDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base class when it clones or copies the table, so the new table is
                ' this typed class rather than a plain DataTable.
                Return New LorvoVexFeeAccrualEOMTmpPmtDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a name missing from the collection yields
                ' Nothing, so these names must stay identical to those used in InitClass.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls sets the column order that the ItemArray in
                ' AddLorvoVexFeeAccrualEOMTmpPmtRow relies on.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnMngFeePayDate = New DataColumn("MngFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeePayDate)
                Me.columnTrusteeFeePayDate = New DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
                Me.columnPerfFeePayDate = New DataColumn("PerfFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeePayDate)
                ' The True argument makes the fund code and EOM date pair the table's primary key,
                ' which Rows.Find in FindByqFundCodeEOMDate requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnEOMDate}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength is checked whenever a value is stored, so a fund code of 16 characters
                ' or more is rejected.
                Me.columnqFundCode.MaxLength = 15
                Me.columnEOMDate.AllowDBNull = false
                Me.columnMngFeePayDate.AllowDBNull = false
                Me.columnTrusteeFeePayDate.AllowDBNull = false
                Me.columnPerfFeePayDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualEOMTmpPmtRow() As LorvoVexFeeAccrualEOMTmpPmtRow
                ' The returned row stays detached until it is added, and all five columns reject
                ' DBNull, so every column needs a value before the add.
                Return CType(Me.NewRow,LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by NewRow, so every row this table creates is the typed row class and the
                ' casts elsewhere in this class hold.
                Return New LorvoVexFeeAccrualEOMTmpPmtRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row class to use when it builds typed row arrays.
                Return GetType(LorvoVexFeeAccrualEOMTmpPmtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanged(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Runs before the change is committed; an exception thrown by a handler propagates
                ' to the code that made the change.
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowChanging(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleted(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent LorvoVexFeeAccrualEOMTmpPmtRowDeleting(Me, New LorvoVexFeeAccrualEOMTmpPmtRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMTmpPmtRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualEOMTmpPmtRow(ByVal row As LorvoVexFeeAccrualEOMTmpPmtRow)
                ' Rows.Remove deletes the row and accepts that change in one step, so no row in
                ' the Deleted state remains afterwards.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type returned through the XmlSchemaProvider hook; it
                ' describes the table as inline schema content followed by a diffgram.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' Allows any number of inline XML Schema elements, including none; Lax validates
                ' them only where a matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one element from the diffgram namespace, which carries the
                ' table's data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh dataset instance supplies the namespace fixed on the type, and the same
                ' instance supplies the schema added to the set below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualEOMTmpPmtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison only happens when the set already holds schemas for this target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is written to s1 once, and each candidate is rewritten into
                        ' s2 after SetLength(0) clears what the previous candidate left.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first, so only candidates that could be
                            ' identical are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end. For two 4,000 byte schemas that first differ at
                                ' byte 1,200, Position stops at 1,200, not 4,000, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means the serialized schemas are identical, so
                                ' the type is returned without adding a duplicate schema to the
                                ' set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well, so both streams are closed on every
                        ' path out of the comparison.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no candidate matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateWrapFeePmtJournalDataTable
            Inherits TypedTableBase(Of spCreateWrapFeePmtJournalRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass so the table is in initialization while its
            ''' columns and rules are set up; the table name is fixed here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeePmtJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table settings, not columns or rows. CaseSensitive, Locale and Namespace
            ''' are taken over only where the source table differs from its own DataSet, so
            ''' otherwise they follow the DataSet this table joins. The source must belong to a
            ''' DataSet, or reading table.DataSet throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the serialized table, and InitVars then binds the
            ''' column fields to the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinRollDateColumn() As DataColumn
                Get
                    ' The field is set by InitClass or InitVars and is Nothing until one of them
                    ' has run.
                    Return Me.columnMinRollDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeePmtJournalRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count minus 1 throws.
                    Return CType(Me.Rows(index),spCreateWrapFeePmtJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, each carrying the row already cast to the
            ''' typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanging As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowChanged As spCreateWrapFeePmtJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeePmtJournalRowDeleting As spCreateWrapFeePmtJournalRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
