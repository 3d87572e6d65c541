' Defines three typed data tables nested in the DsProGenBo DataSet: a schema provider for
' FENNODEX_AIMS_NAVDataTable, a full FENNODEX_AIMS_TSCFDataTable, and the fields and constructor
' of SELDALIX_GetCNDNJournalEntriesDataTable. A typed table is built in one of two ways. The
' public constructor runs InitClass between BeginInit and EndInit, creating the columns and
' storing them in private fields. Deserialization and Clone instead get columns that already
' exist, so InitVars binds the fields to them by name. The column fields, the Columns collection
' and the row casts must therefore agree on names, order and row type. GetTypedTableSchema builds
' the XML schema type for a table and adds the DataSet schema to the caller's schema set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class FENNODEX_AIMS_NAVDataTable
        Inherits TypedTableBase(Of FENNODEX_AIMS_NAVRow)
        
        ''' <summary>
        ''' Builds the schema type for the table: any number of XSD elements followed by one
        ''' diffgram element, plus two fixed attributes naming the DataSet namespace and this
        ''' table's type. It also ensures the caller's schema set holds the DataSet schema. If a
        ''' schema with the same target namespace is already present and serializes to the same
        ''' bytes, it returns without adding anything. Otherwise the DataSet schema is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace
            ' and validates them laxly, so an inline schema may appear or be absent.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one
            ' diffgram-namespace element must follow the schema elements.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value is read from a fresh DsProGenBo instance, so it follows whatever
            ' namespace that class assigns at construction.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FENNODEX_AIMS_NAVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is the one that must end up in xs, and its target namespace
            ' is the key for the lookup below.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Contains matches on target namespace only, and a different schema can share that
            ' namespace. The byte comparison below decides whether an identical copy is already
            ' registered.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate is rewritten into
                    ' s2, and s2 is emptied with SetLength(0) first so bytes from an earlier
                    ' candidate do not remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte scan runs only on
                        ' equal lengths. For example, 1200 bytes against 1180 skips straight to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and advanced one byte per test. The scan
                            ' stops when s1 is used up or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method returns at once
                            ' and leaves xs unchanged, so the schema is not registered twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing the streams in Finally also covers the early Return above and any
                    ' exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema in xs shares the target namespace or none matched
            ' byte for byte. Either way the same complex type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FENNODEX_AIMS_TSCFDataTable
        Inherits TypedTableBase(Of FENNODEX_AIMS_TSCFRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table. InitClass sets them at
        ''' construction, and InitVars sets them after deserialization or Clone. The six column
        ''' properties below simply return these fields.
        ''' </summary>
        Private columnFieldID As DataColumn
        
        Private columnSecurityIdType As DataColumn
        
        Private columnSecurityID As DataColumn
        
        Private columnAccountName As DataColumn
        
        Private columnNumericValue As DataColumn
        
        Private columnCharValue As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass. BeginInit and EndInit wrap the column setup so
            ' the table completes initialisation once, after all six columns and their settings
            ' exist.
            Me.TableName = "FENNODEX_AIMS_TSCF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. Otherwise they stay as this table's own defaults. Prefix and
            ' MinimumCapacity are always copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FieldIDColumn() As DataColumn
            Get
                Return Me.columnFieldID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SecurityIdTypeColumn() As DataColumn
            Get
                Return Me.columnSecurityIdType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SecurityIDColumn() As DataColumn
            Get
                Return Me.columnSecurityID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumericValueColumn() As DataColumn
            Get
                Return Me.columnNumericValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CharValueColumn() As DataColumn
            Get
                Return Me.columnCharValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_TSCFRow
            Get
                Return CType(Me.Rows(index),FENNODEX_AIMS_TSCFRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowChanging As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowChanged As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowDeleting As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FENNODEX_AIMS_TSCFRowDeleted As FENNODEX_AIMS_TSCFRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFENNODEX_AIMS_TSCFRow(ByVal FieldID As String, ByVal SecurityIdType As String, ByVal SecurityID As String, ByVal AccountName As String, ByVal NumericValue As Decimal, ByVal CharValue As Decimal) As FENNODEX_AIMS_TSCFRow
            Dim rowFENNODEX_AIMS_TSCFRow As FENNODEX_AIMS_TSCFRow = CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
            Dim columnValuesArray() As Object = New Object() {FieldID, SecurityIdType, SecurityID, AccountName, NumericValue, CharValue}
            rowFENNODEX_AIMS_TSCFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFENNODEX_AIMS_TSCFRow)
            Return rowFENNODEX_AIMS_TSCFRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone produces an instance of this class through CreateInstance, carrying
            ' the schema but no rows. InitVars then points the clone's column fields at the
            ' clone's own columns, not the source's.
            Dim cln As FENNODEX_AIMS_TSCFDataTable = CType(MyBase.Clone,FENNODEX_AIMS_TSCFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class makes base operations that build a new table, such as
            ' Clone, yield a FENNODEX_AIMS_TSCFDataTable.
            Return New FENNODEX_AIMS_TSCFDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFieldID = MyBase.Columns("FieldID")
            Me.columnSecurityIdType = MyBase.Columns("SecurityIdType")
            Me.columnSecurityID = MyBase.Columns("SecurityID")
            Me.columnAccountName = MyBase.Columns("AccountName")
            Me.columnNumericValue = MyBase.Columns("NumericValue")
            Me.columnCharValue = MyBase.Columns("CharValue")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here is the ItemArray order that
            ' AddFENNODEX_AIMS_TSCFRow relies on.
            Me.columnFieldID = New DataColumn("FieldID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldID)
            Me.columnSecurityIdType = New DataColumn("SecurityIdType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdType)
            Me.columnSecurityID = New DataColumn("SecurityID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityID)
            Me.columnAccountName = New DataColumn("AccountName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountName)
            Me.columnNumericValue = New DataColumn("NumericValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericValue)
            Me.columnCharValue = New DataColumn("CharValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharValue)
            ' FieldID, SecurityIdType, NumericValue and CharValue are marked read-only, while
            ' SecurityID and AccountName stay editable. The string limits are 5, 3, 50 and 15
            ' characters for FieldID, SecurityIdType, SecurityID and AccountName.
            Me.columnFieldID.ReadOnly = true
            Me.columnFieldID.MaxLength = 5
            Me.columnSecurityIdType.ReadOnly = true
            Me.columnSecurityIdType.MaxLength = 3
            Me.columnSecurityID.MaxLength = 50
            Me.columnAccountName.MaxLength = 15
            Me.columnNumericValue.ReadOnly = true
            Me.columnCharValue.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFENNODEX_AIMS_TSCFRow() As FENNODEX_AIMS_TSCFRow
            ' The row is detached and carries this table's schema. It joins the table only after
            ' AddFENNODEX_AIMS_TSCFRow or Rows.Add.
            Return CType(Me.NewRow,FENNODEX_AIMS_TSCFRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is a FENNODEX_AIMS_TSCFRow. The casts in Item,
        ''' NewFENNODEX_AIMS_TSCFRow and the row event handlers depend on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FENNODEX_AIMS_TSCFRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' GetRowType reports the row class for this table, matching the class
            ' NewRowFromBuilder creates.
            Return GetType(FENNODEX_AIMS_TSCFRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event is raised only when it has subscribers, and
        ''' it receives the row cast to FENNODEX_AIMS_TSCFRow. The other three row handlers follow
        ''' the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowChangedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowChanged(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so typed subscribers see the row in
            ' its pre-commit state, together with the action from e.Action.
            MyBase.OnRowChanging(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowChangingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_TSCFRowChanging(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowDeletedEvent) Is Nothing) Then
                ' Deleted fires after the row is marked deleted. A handler that reads the row's
                ' current values at this point gets an exception, so original versions must be
                ' used instead.
                RaiseEvent FENNODEX_AIMS_TSCFRowDeleted(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FENNODEX_AIMS_TSCFRowDeletingEvent) Is Nothing) Then
                ' Deleting fires while the row's values are still readable, which makes it the
                ' place to inspect a row before its removal.
                RaiseEvent FENNODEX_AIMS_TSCFRowDeleting(Me, New FENNODEX_AIMS_TSCFRowChangeEvent(CType(e.Row,FENNODEX_AIMS_TSCFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFENNODEX_AIMS_TSCFRow(ByVal row As FENNODEX_AIMS_TSCFRow)
            ' Remove detaches the row from the collection outright. Unlike Delete, no pending
            ' deletion is left for change tracking or a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FENNODEX_AIMS_TSCFDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The namespace check and the byte comparison that follows work as in the NAV version:
            ' the DataSet schema is added only when no byte-identical schema with its target
            ' namespace is already in xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
                    ' Both streams are closed here whether the method returns early, falls through
                    ' or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This runs only when no byte-identical schema was found. The caller's schema set then
            ' gains the DataSet schema once.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
        Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
        
        ''' <summary>
        ''' One field per column, nineteen in all, from OP_PK_ID to ip_address. They hold the
        ''' DataColumn references that InitClass assigns when the constructor runs.
        ''' </summary>
        Private columnOP_PK_ID As DataColumn
        
        Private columnUW_order_no As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnfund_id As DataColumn
        
        Private columnfund_currency As DataColumn
        
        Private columnnav As DataColumn
        
        Private columnnet_amount As DataColumn
        
        Private columnm_net_amount As DataColumn
        
        Private columnunit As DataColumn
        
        Private columncurrency As DataColumn
        
        Private columncurrency_rate As DataColumn
        
        Private columnm_currency_rate As DataColumn
        
        Private columnremark As DataColumn
        
        Private columntype As DataColumn
        
        Private columnworkflow_code As DataColumn
        
        Private columnref_no As DataColumn
        
        Private columnip_address As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The construction order matches the TSCF table: the name is set first, then the
            ' columns are set up between BeginInit and EndInit, so the table finishes initialising
            ' once all its columns exist.
            MyBase.New
            Me.TableName = "SELDALIX_GetCNDNJournalEntries"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
