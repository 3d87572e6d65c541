' Two strongly typed DataTable classes nested in the dsCALSAVOCompliance dataset. The first ends
' with its row factory, its typed row events, row removal and a schema provider. The second,
' _Limit_FundGrpCalsavo, holds four required columns keyed on qFundGrpCode. Every row the base
' DataTable builds goes through NewRowFromBuilder, so each row is the matching typed row class,
' and the casts in the indexer, Find and the event overrides rely on that. The column fields are
' filled by InitClass when a table is built, or by InitVars after cloning or deserialization, so
' the typed column properties only work after one of these has run.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_FundGrpAssignCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpAssignCalsavoRow)
        
        ''' <summary>
        ''' NewRow calls back into NewRowFromBuilder, which is why the cast to the typed row cannot
        ''' fail; the row is detached until added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_FundGrpAssignCalsavoRow() As _Limit_FundGrpAssignCalsavoRow
            Return CType(Me.NewRow,_Limit_FundGrpAssignCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this override whenever it needs a row object, including during
        ''' loads and merges, so it is the single place the typed row class is chosen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Limit_FundGrpAssignCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base table the row type it should expect, matching the class NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Limit_FundGrpAssignCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so the untyped RowChanged handlers run before the typed event;
        ''' e.Action tells subscribers whether the change was an add, a change, a commit or a
        ''' rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The Visual Basic hidden delegate field for the event is Nothing when no handler is
            ' attached, so the check skips building event arguments that nobody would receive.
            If (Not (Me._Limit_FundGrpAssignCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowChanged(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards RowChanging as the typed event, raised before the row change is applied, with
        ''' the row cast to the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowChanging(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked Deleted, so handlers cannot read the row's current
        ''' values, only its original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleted(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_FundGrpAssignCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpAssignCalsavoRowDeleting(Me, New _Limit_FundGrpAssignCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpAssignCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no pending delete is left for a later update to the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_FundGrpAssignCalsavoRow(ByVal row As _Limit_FundGrpAssignCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XmlSchemaProvider method: it returns a complex type that wraps the table
        ''' as any XML Schema content followed by one diffgram element, and makes sure the dataset's
        ''' own schema sits in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and the full serializable
            ' schema; none of its data is used.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets zero or more schema elements
            ' appear, which is how unbounded is expressed with these decimal properties.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once; MaxOccurs is left at its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader of the schema tell
            ' which dataset namespace and table class the type belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_FundGrpAssignCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for this target namespace, the code looks for one that
            ' is byte-identical to the dataset schema before adding another.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1; s2 is cleared with
                    ' SetLength(0) and refilled for each candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so the byte-by-byte loop only runs for
                        ' candidates that could match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' AndAlso checks the position before calling ReadByte, so the loop
                            ' never reads past the end. For two equal 10-byte streams it stops
                            ' with s1.Position at 10, which equals the length. If they differ at
                            ' the fourth byte, it stops at position 4, which does not.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matched byte for byte; a
            ' different schema with the same namespace is added alongside the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_FundGrpCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpCalsavoRow)
        
        ''' <summary>
        ''' Cached column references behind the typed Column properties; they are Nothing until
        ''' InitClass or InitVars assigns them.
        ''' </summary>
        Private columnqFundGrpCode As Global.System.Data.DataColumn
        
        Private columnFundGrpName As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and the key constraint are set
        ''' up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Limit_FundGrpCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but adds no columns, so the column
        ''' fields stay Nothing here. table.DataSet must not be Nothing, because every comparison
        ''' below reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its dataset; otherwise this table keeps inheriting the values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two CultureInfo objects for the same culture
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
        ''' The base constructor restores columns and rows from the serialized data; InitVars then
        ''' binds the column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column; it reflects the schema only after InitClass or InitVars has
        ''' run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundGrpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundGrpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundGrpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundGrpName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designers and property grids; it simply reports
        ''' Rows.Count.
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
        ''' The cast always holds because NewRowFromBuilder builds every row; an index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundGrpCalsavoRow
            Get
                Return CType(Me.Rows(index),_Limit_FundGrpCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the OnRow overrides below, each carrying the row as
        ''' _Limit_FundGrpCalsavoRow plus the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpCalsavoRowChanging As _Limit_FundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpCalsavoRowChanged As _Limit_FundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpCalsavoRowDeleting As _Limit_FundGrpCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundGrpCalsavoRowDeleted As _Limit_FundGrpCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from New_Limit_FundGrpCalsavoRow on this table; Rows.Add then checks
        ''' the non-null and unique rules on qFundGrpCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position, so their order must match the column order in
        ''' InitClass. A string longer than its column's MaxLength is rejected while the ItemArray
        ''' is set. Nothing in a String argument leaves that column null, so Rows.Add fails because
        ''' every column disallows nulls, and a repeated qFundGrpCode fails the unique key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_FundGrpCalsavoRow(ByVal qFundGrpCode As String, ByVal FundGrpName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_FundGrpCalsavoRow
            Dim row_Limit_FundGrpCalsavoRow As _Limit_FundGrpCalsavoRow = CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, FundGrpName, KeyInDate, KeyInBy}
            row_Limit_FundGrpCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Limit_FundGrpCalsavoRow)
            Return row_Limit_FundGrpCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key set by Constraint1, which is qFundGrpCode alone, and
        ''' returns Nothing when no row matches; the table's CaseSensitive setting decides whether
        ''' case must match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundGrpCode(ByVal qFundGrpCode As String) As _Limit_FundGrpCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode}),_Limit_FundGrpCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the schema
        ''' without rows; InitVars then binds the clone's column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Limit_FundGrpCalsavoDataTable = CType(MyBase.Clone,_Limit_FundGrpCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Limit_FundGrpCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnFundGrpName = MyBase.Columns("FundGrpName")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added fixes the ItemArray positions: qFundGrpCode 0,
        ''' FundGrpName 1, KeyInDate 2, KeyInBy 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnFundGrpName = New Global.System.Data.DataColumn("FundGrpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundGrpName)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this unique constraint the table's primary key, which is what
            ' FindByqFundGrpCode searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode}, true))
            Me.columnqFundGrpCode.AllowDBNull = false
            Me.columnqFundGrpCode.Unique = true
            ' MaxLength limits are enforced when a value is set: 15 characters for the code, 100
            ' for the name and 50 for KeyInBy.
            Me.columnqFundGrpCode.MaxLength = 15
            Me.columnFundGrpName.AllowDBNull = false
            Me.columnFundGrpName.MaxLength = 100
            ' KeyInDate is a Date column that must always hold a value; it has no default, so a
            ' row added without one is rejected.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_FundGrpCalsavoRow() As _Limit_FundGrpCalsavoRow
            ' The new row is detached and has the table's columns. It is not part of the table
            ' until it is passed to Add_Limit_FundGrpCalsavoRow.
            Return CType(Me.NewRow,_Limit_FundGrpCalsavoRow)
        End Function
        
        ''' <summary>
        ''' As with the other table, every row is built here, so the typed casts in this class
        ''' always succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Limit_FundGrpCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Limit_FundGrpCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first, then the typed RowChanged event is raised only when a handler
        ''' is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_FundGrpCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowChanged(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; e.Action tells whether the row is being added,
        ''' changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_FundGrpCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowChanging(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After this event the row is in the Deleted state, so only its original values can be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_FundGrpCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowDeleted(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's current values are still readable, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_FundGrpCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpCalsavoRowDeleting(Me, New _Limit_FundGrpCalsavoRowChangeEvent(CType(e.Row,_Limit_FundGrpCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection directly rather than marking it Deleted, so no
        ''' delete remains to send to a database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_FundGrpCalsavoRow(ByVal row As _Limit_FundGrpCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
