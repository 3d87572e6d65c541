' Defines strongly typed DataTables for a typed DataSet: one holds fee accrual types, each with a
' description, journal text, debit and credit GL codes, account types, a flag and key-in details,
' keyed uniquely by qFeeType; the other holds report grouping rows. Each table keeps its columns
' in private fields that expose them as typed properties. InitClass creates those columns when the
' table is built, and InitVars looks them up again by name after cloning or deserialization. The
' base table's NewRow is routed through NewRowFromBuilder, so every row is the typed row class,
' and the casts in the indexers, events and Find depend on that. Row notifications from DataTable
' are raised again as typed events. GetTypedTableSchema supplies the XML schema type used for
' serialization and adds the owning DataSet's schema to the caller's set unless a matching copy is
' already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' Like the other column properties, this returns the field that InitClass or InitVars
            ''' assigned, so it is Nothing until one of them has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeFlagColumn() As DataColumn
                Get
                    Return Me.columnFeeFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so the
            ''' count can exceed the number of live rows. Browsable(false) hides it from designer
            ''' property grids.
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
            ''' Indexes the row collection by position, which throws IndexOutOfRangeException
            ''' outside 0 to Count - 1. The direct cast holds because NewRowFromBuilder makes every
            ''' row of this table the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the matching OnRow overrides below, and only
            ''' when at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanging As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanged As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleting As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleted As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table.
            ''' Rows.Add then applies the non-null and unique qFeeType rules, so a duplicate key or
            ''' a missing required value fails here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTypeCalsavoRow( _
                        ByVal qFeeType As String,  _
                        ByVal Description As String,  _
                        ByVal JournalDesc As String,  _
                        ByVal DebitGLCode As String,  _
                        ByVal DebitAssetAccType As String,  _
                        ByVal CreditGLCode As String,  _
                        ByVal CreditAssetAccType As String,  _
                        ByVal FeeFlag As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' NewRow creates a detached typed row with no values set yet.
                Dim rowLorvoVexFeeAccrualTypeCalsavoRow As LorvoVexFeeAccrualTypeCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
                ' The array is positional and matches the column order in InitClass. For example,
                ' a call with qFeeType "F1" and FeeFlag 1 puts "F1" in column 0 and 1 in column 7,
                ' the Short FeeFlag column.
                Dim columnValuesArray() As Object = New Object() {qFeeType, Description, JournalDesc, DebitGLCode, DebitAssetAccType, CreditGLCode, CreditAssetAccType, FeeFlag, KeyInDate, KeyInBy}
                rowLorvoVexFeeAccrualTypeCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked only when the row joins the table, so a second row with
                ' qFeeType "F1" is rejected at this point and is not returned.
                Me.Rows.Add(rowLorvoVexFeeAccrualTypeCalsavoRow)
                Return rowLorvoVexFeeAccrualTypeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFeeType(ByVal qFeeType As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' Rows.Find needs a primary key, and the UniqueConstraint created with
                ' isPrimaryKey true in InitClass provides it. The method returns Nothing when no
                ' row has that qFeeType.
                Return CType(Me.Rows.Find(New Object() {qFeeType}),LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure without rows and builds the copy through
                ' CreateInstance, so the cast to this class succeeds.
                Dim cln As LorvoVexFeeAccrualTypeCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTypeCalsavoDataTable)
                ' Without this call, the clone's column fields would stay Nothing or point at the
                ' wrong columns. InitVars binds them to the clone's own columns by name.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base table uses this factory whenever it needs a fresh instance of the same
                ' class, for example in Clone.
                Return New LorvoVexFeeAccrualTypeCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a column by a name that is absent gives Nothing. A table loaded from
                ' a schema that lacks a column therefore leaves that field, and its property,
                ' Nothing.
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnJournalDesc = MyBase.Columns("JournalDesc")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnDebitAssetAccType = MyBase.Columns("DebitAssetAccType")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnCreditAssetAccType = MyBase.Columns("CreditAssetAccType")
                Me.columnFeeFlag = MyBase.Columns("FeeFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Runs once per instance and defines the full structure: ten typed columns, followed
            ''' by the key and per-column limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here sets the ItemArray positions that AddLorvoVexFeeAccrualTypeCalsavoRow
                ' fills; reordering columns requires reordering that array.
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalDesc = New DataColumn("JournalDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalDesc)
                Me.columnDebitGLCode = New DataColumn("DebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnDebitAssetAccType = New DataColumn("DebitAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditGLCode = New DataColumn("CreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnCreditAssetAccType = New DataColumn("CreditAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                ' FeeFlag is a Short column and KeyInDate a Date column, and the matching
                ' arguments of AddLorvoVexFeeAccrualTypeCalsavoRow use the same types.
                Me.columnFeeFlag = New DataColumn("FeeFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this unique constraint the table's primary key, which
                ' FindByqFeeType depends on. Removing it would make Find throw.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFeeType}, true))
                ' A primary key column cannot be null, and qFeeType values are capped at 20
                ' characters.
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.Unique = true
                Me.columnqFeeType.MaxLength = 20
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalDesc.AllowDBNull = false
                ' Integer.MaxValue as MaxLength leaves JournalDesc with no practical length limit,
                ' unlike the 500-character Description.
                Me.columnJournalDesc.MaxLength = 2147483647
                Me.columnDebitGLCode.AllowDBNull = false
                ' GL codes are limited to 6 characters and asset account types to 3, for both the
                ' debit and the credit side.
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnDebitAssetAccType.AllowDBNull = false
                Me.columnDebitAssetAccType.MaxLength = 3
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnCreditAssetAccType.AllowDBNull = false
                Me.columnCreditAssetAccType.MaxLength = 3
                ' Every column in this table disallows DBNull, so a row needs all ten values set
                ' before it can be added.
                Me.columnFeeFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTypeCalsavoRow() As LorvoVexFeeAccrualTypeCalsavoRow
                ' The returned row is detached: it does not count in Count and is not found by
                ' FindByqFeeType until it is passed to AddLorvoVexFeeAccrualTypeCalsavoRow.
                Return CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this hook, which is why every row this table creates is
                ' the typed row class.
                Return New LorvoVexFeeAccrualTypeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds arrays of rows.
                Return GetType(LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The null check skips building event arguments when nothing is listening.
                ' e.Action passes the kind of change through to typed handlers unchanged.
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanged(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The same pattern as OnRowChanged, raised before the change is applied to the
                ' row.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanging(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' field values get DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleted(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the deletion happens, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleting(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once. No pending deletion
                ' is left for a later update to send to a data source, unlike calling Delete on
                ' the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that describes this table when it is serialized inside
                ' XML.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DataSet instance is created only to read its namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' from zero up to unbounded, with Decimal.MaxValue standing for unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second wildcard requires at least one element from the DataSet DiffGram
                ' namespace. Lax processing validates content only where a matching declaration is
                ' known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                ' The fixed attributes record the DataSet namespace and the table type name, so a
                ' reader can identify which typed table the content belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema type refers to the DataSet's schema, so that schema has to end up in
                ' xs, either found there already or added below.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once to s1 and used as the reference for
                        ' every comparison in the loop.
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are candidates
                        ' for a match.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 makes each candidate start from an empty stream
                            ' instead of being appended to the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without a byte-by-byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing so that the comparison
                                ' reads from their first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step and stops at the end of s1 or
                                ' after the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and type is returned
                                ' without adding dsSchema again.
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
                ' No matching schema was found, or the namespace was not present at all, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
            
            ''' <summary>
            ''' The four column fields are set by InitClass in the public constructor and by
            ''' InitVars after deserialization. The typed properties below only return them.
            ''' </summary>
            Private columnqRptGrp3ID As DataColumn
            
            Private columnRptGrp3Desc As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass so that the columns are built on a table that
                ' already carries its final name.
                MyBase.New
                Me.TableName = "aaDORDAVIOFinGrouping3Calsavo"
                ' BeginInit and EndInit bracket column setup, so the table completes its
                ' initialization once, after InitClass returns.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies naming and capacity settings from an existing table but not its columns
                ' or rows.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's, so otherwise they keep following the DataSet. The table must
                ' belong to a DataSet, or these reads fail.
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
                ' The base constructor restores the structure from the serialized data and
                ' InitClass does not run, so InitVars is what binds the column fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which stays Nothing until InitClass or InitVars has
            ''' assigned it on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp3IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp3ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp3DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp3Desc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' As in the fee accrual table, this counts rows marked Deleted until those deletions
            ''' are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping3CalsavoRow
                Get
                    ' The cast to the typed row class assumes every row was created by this table.
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping3CalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
