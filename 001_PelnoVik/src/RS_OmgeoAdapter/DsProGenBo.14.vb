' Defines part of the typed DataSet DsProGenBo: the rest of the
' pv_LorvoVexDailyTBMstEndOfYearRollover table class and the first part of the BoAAACPExpoHst
' table class. For BoAAACPExpoHst, the public constructor builds nine columns and a five-column
' primary key through InitClass. The copy, deserialization and Clone paths only rebind the column
' fields by name through InitVars, so a new column must be added to both methods. Rows are made by
' NewRow, which the base table sends to NewRowFromBuilder, and every row change goes to the base
' handlers first and then to the typed events. Schema export writes the DataSet's schema into a
' shared XmlSchemaSet only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        
        ''' <summary>
        ''' Called by the base DataTable whenever NewRow or a load creates a row, so every row in
        ''' this table is the typed row class and the casts in the event methods below cannot fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pv_LorvoVexDailyTBMstEndOfYearRolloverRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect; it must name the same class that
        ''' NewRowFromBuilder builds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged event see the change
        ''' before typed subscribers do. The Nothing test only skips building the typed event
        ''' arguments when no one listens.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but it runs before the change is committed, so a typed
        ''' handler that throws here stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a delete. For a row that was already added, the row stays in the collection
        ''' in the Deleted state until AcceptChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete, so typed handlers can still read the row's current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it at once, with no Deleted state left to send
        ''' to a database.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table during XML serialization. The type allows any
        ''' number of elements from the XML Schema namespace, then one element from the diffgram
        ''' namespace, and carries two fixed attributes that name the DataSet namespace and this
        ''' table's class. As a side effect, it adds the whole DataSet schema to xs unless a
        ''' byte-identical copy is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo instance is made here only so its namespace and serializable schema
            ' can be read.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Lax processing lets the DataSet schema element through, and it is validated only if
            ' its definition is known. MinOccurs 0 with MaxOccurs Decimal.MaxValue makes it
            ' optional and unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element must follow.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' FixedValue ties the serialized table to the namespace of the DataSet it belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is compared only against schemas that share its target namespace. If none
            ' do, it falls straight through to xs.Add below.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Each schema is serialized to a memory stream so two schemas can be compared by
                ' their written bytes instead of by object identity.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' to keep bytes from the last schema out.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check skips the byte scan when sizes differ. For example, 1200
                        ' bytes against 1180 bytes goes to the next candidate at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first byte that differs or at the end of s1.
                            ' Both streams are the same length here, so s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches the end only when every byte matched, for example
                            ' 1200 of 1200. The schema is then already in xs, so the type is
                            ' returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed in Finally so they are freed even on the early
                    ' return inside the loop or if Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched, so the DataSet schema is added once and
            ' shared by later calls.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAACPExpoHstDataTable
        Inherits TypedTableBase(Of BoAAACPExpoHstRow)
        
        ''' <summary>
        ''' The nine column fields are cached references into Columns. InitClass sets them when it
        ''' creates the columns, and InitVars sets them again whenever the columns come from
        ''' somewhere else.
        ''' </summary>
        Private columnArchieveDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnTranType As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnCummAmount As DataColumn
        
        Private columnCummBrokerage As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so column and constraint setup counts as one
        ''' initialization of an empty table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAACPExpoHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of an existing table but not its columns. CaseSensitive, Locale and
        ''' Namespace are set only where they differ from the owning DataSet's, so otherwise this
        ''' table keeps inheriting them. table.DataSet must not be Nothing, because it is read in
        ''' each test.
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
        ''' Deserialization restores the columns in the base constructor, so only InitVars is needed
        ''' to point the fields at them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field. Typed row code and callers use it to
        ''' reach a column without a lookup by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArchieveDateColumn() As DataColumn
            Get
                Return Me.columnArchieveDate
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
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranTypeColumn() As DataColumn
            Get
                Return Me.columnTranType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As DataColumn
            Get
                Return Me.columnCummAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummBrokerageColumn() As DataColumn
            Get
                Return Me.columnCummBrokerage
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers by Browsable(false). It counts every row in Rows, including rows
        ''' marked Deleted.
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
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAACPExpoHstRow
            Get
                Return CType(Me.Rows(index),BoAAACPExpoHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events. They are raised only from the OnRow
        ''' overrides, which each call the base first.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanging As BoAAACPExpoHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanged As BoAAACPExpoHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowDeleting As BoAAACPExpoHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowDeleted As BoAAACPExpoHstRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewRow or NewBoAAACPExpoHstRow. A row from another table, or one
        ''' already added, makes Rows.Add throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAACPExpoHstRow(ByVal row As BoAAACPExpoHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from values in column order and adds it. The array order must match the
        ''' order in which InitClass adds the columns, because ItemArray assigns by position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAACPExpoHstRow( _
                    ByVal ArchieveDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qCPCode As String,  _
                    ByVal TranType As String,  _
                    ByVal qProductType As String,  _
                    ByVal CummAmount As Decimal,  _
                    ByVal CummBrokerage As Decimal,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As BoAAACPExpoHstRow
            Dim rowBoAAACPExpoHstRow As BoAAACPExpoHstRow = CType(Me.NewRow,BoAAACPExpoHstRow)
            ' For example, two calls with the same date, qFundCode, qCPCode, TranType and
            ' qProductType but different amounts: the second one throws a ConstraintException from
            ' the primary key. A qFundCode longer than 15 characters is rejected when ItemArray is
            ' set.
            Dim columnValuesArray() As Object = New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType, CummAmount, CummBrokerage, KeyInBy, KeyInDate}
            rowBoAAACPExpoHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAACPExpoHstRow)
            Return rowBoAAACPExpoHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because the UniqueConstraint in InitClass is marked as the primary key.
        ''' Key values are passed in that constraint's column order, and Nothing is returned when no
        ''' row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByArchieveDateqFundCodeqCPCodeTranTypeqProductType(ByVal ArchieveDate As Date, ByVal qFundCode As String, ByVal qCPCode As String, ByVal TranType As String, ByVal qProductType As String) As BoAAACPExpoHstRow
            ' String key parts follow the table's CaseSensitive setting, which is off unless set,
            ' so "ab" and "AB" find the same row.
            Return CType(Me.Rows.Find(New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType}),BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds a new instance through CreateInstance and copies the schema into
        ''' it. InitVars then points the clone's fields at its own columns rather than at this
        ''' table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAACPExpoHstDataTable = CType(MyBase.Clone,BoAAACPExpoHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy so they produce this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New BoAAACPExpoHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A column missing from Columns leaves its field Nothing, so
        ''' the names here must match the names used in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnArchieveDate = MyBase.Columns("ArchieveDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnTranType = MyBase.Columns("TranType")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnCummAmount = MyBase.Columns("CummAmount")
            Me.columnCummBrokerage = MyBase.Columns("CummBrokerage")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the fixed order that AddBoAAACPExpoHstRow relies on, then adds
        ''' the key and the column rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnArchieveDate = New DataColumn("ArchieveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchieveDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranType = New DataColumn("TranType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranType)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnCummAmount = New DataColumn("CummAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnCummBrokerage = New DataColumn("CummBrokerage", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummBrokerage)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The last argument, true, makes these five columns the primary key. Adding a row
            ' whose five values match an existing row throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnArchieveDate, Me.columnqFundCode, Me.columnqCPCode, Me.columnTranType, Me.columnqProductType}, true))
            ' Every column rejects DBNull, so a row from NewRow must have all nine values set
            ' before Rows.Add. Otherwise a NoNullAllowedException is thrown.
            Me.columnArchieveDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength is checked when a value is set. For example, a 16-character qFundCode or a
            ' 4-character TranType throws an ArgumentException.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTranType.AllowDBNull = false
            Me.columnTranType.MaxLength = 3
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnCummAmount.AllowDBNull = false
            Me.columnCummBrokerage.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose values are all DBNull. It is not in Rows until it is passed
        ''' to AddBoAAACPExpoHstRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAACPExpoHstRow() As BoAAACPExpoHstRow
            Return CType(Me.NewRow,BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row created for this table is a BoAAACPExpoHstRow, which the
        ''' casts in Item and the events depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BoAAACPExpoHstRow(builder)
        End Function
        
        ''' <summary>
        ''' It must name the same class that NewRowFromBuilder builds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged runs first. The typed event is built only when it has subscribers,
        ''' and a successful Find or Add is followed by this notification.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAACPExpoHstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanged(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A typed handler that throws here cancels the pending change, because it runs before the
        ''' row's new values are committed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAACPExpoHstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanging(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
