' Defines two typed tables of a DataSet: the row, event and schema members of one end-of-year
' rollover table, and the columns, key and row access of a nine-column history table. Rows are
' made through NewRow, which calls NewRowFromBuilder, so every row in a table is its typed row
' class; the typed indexer and Add methods cast on that basis. The base DataTable's row-change
' callbacks are passed on as typed events, and only when a handler is attached. Column fields are
' shared state, filled either by InitClass when the table is built or by InitVars after
' deserialization or cloning, and looked up by column name. GetTypedTableSchema describes a table
' to XML serialization and adds the DataSet schema to the schema set once, comparing byte by byte
' to avoid duplicates.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, from NewRow and while
        ''' loading data, so every row this table holds is a
        ''' pv_LorvoVexDailyTBMstEndOfYearRolloverRow and the casts in the event methods below hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pv_LorvoVexDailyTBMstEndOfYearRolloverRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table; it must name the same type that
        ''' NewRowFromBuilder builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first so the plain DataTable.RowChanged handlers run before the
        ''' typed event is raised for the same change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' In VB an event's delegate field is reachable as its name plus "Event"; testing it
            ' for Nothing skips building event arguments when no handler is attached.
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangedEvent) Is Nothing) Then
                ' The cast of e.Row holds because NewRowFromBuilder produces only this row class;
                ' e.Action carries the kind of change, such as Add or Change, through to the
                ' handler.
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied to the row, so handlers of the typed Changing event
        ''' see the action that is about to happen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletions, raised once the row has been marked deleted; by then most of
        ''' its current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted, with the row still readable, after the base
        ''' table's own RowDeleting handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete, which
        ''' only marks it so that a later update can send the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table: a sequence of any number of
        ''' elements from the XSD namespace plus one diffgram element, and two fixed attributes
        ''' giving the DataSet namespace and this table's type name. It then makes sure the full
        ''' DataSet schema is in xs, adding it only if no byte-identical schema with the same target
        ''' namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema;
            ' no data from it is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how XmlSchemaAny expresses "unbounded", so any
            ' number of schema elements may precede the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains checks only the target namespace; a schema with that namespace may still
            ' differ, so each candidate is compared below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate with the same
                    ' namespace is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for every candidate so bytes left from an earlier, longer
                        ' schema do not distort the length test or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; only schemas of the
                        ' same byte length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte moves both streams forward, and the loop stops at the
                            ' first differing byte or at the end of s1. For two 500-byte schemas
                            ' that first differ at byte 37, s1 stops at position 38, the test
                            ' below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the same schema
                            ' is already registered and the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every way out, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this namespace exists or none matched byte for byte; a
            ' different schema with the same namespace stays in the set next to this one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAACPExpoHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAACPExpoHstRow)
        
        ''' <summary>
        ''' Cached column objects for the nine columns, set by InitClass in the public constructor
        ''' or by InitVars after deserialization or Clone. Until then they are Nothing, and the
        ''' column properties return Nothing too.
        ''' </summary>
        Private columnArchieveDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnTranType As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnCummAmount As Global.System.Data.DataColumn
        
        Private columnCummBrokerage As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass so that the columns, the key constraint and the
        ''' column settings are applied as one initialization before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAACPExpoHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
        ''' table's DataSet, so otherwise the values inherited from the containing DataSet apply.
        ''' The source table must belong to a DataSet, since table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' The base constructor restores columns and rows from the serialized data without running
        ''' InitClass, so InitVars must rebind the column fields by name afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the DataColumn object itself, which can be used to read or write a row's value
        ''' by column or to inspect the column's settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArchieveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchieveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummBrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummBrokerage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
        ''' Typed access by position; an index outside 0 to Count - 1 throws from the Rows
        ''' collection, and the cast relies on NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAACPExpoHstRow
            Get
                Return CType(Me.Rows(index),BoAAACPExpoHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed forms of the RowChanging and RowChanged events, raised from OnRowChanging and
        ''' OnRowChanged with the row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanging As BoAAACPExpoHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanged As BoAAACPExpoHstRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewBoAAACPExpoHstRow on this table, because Rows.Add rejects a
        ''' row that belongs to another table or is already added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAACPExpoHstRow(ByVal row As BoAAACPExpoHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The values must obey the rules set in
        ''' InitClass: none may be null, strings must fit their MaxLength, and the five key values
        ''' must not repeat an existing row's key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' Array positions match the order in which InitClass added the columns: 0
            ' ArchieveDate, 1 qFundCode, through 8 KeyInDate. Reordering either list would put
            ' values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType, CummAmount, CummBrokerage, KeyInBy, KeyInDate}
            rowBoAAACPExpoHstRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the primary key, so a second row with the same date, fund, CP,
            ' transaction type and product type throws a ConstraintException and is not added.
            Me.Rows.Add(rowBoAAACPExpoHstRow)
            Return rowBoAAACPExpoHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key from InitClass, so the values must be given in key
        ''' order: date, fund, CP, transaction type, product type. It returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByArchieveDateqFundCodeqCPCodeTranTypeqProductType(ByVal ArchieveDate As Date, ByVal qFundCode As String, ByVal qCPCode As String, ByVal TranType As String, ByVal qProductType As String) As BoAAACPExpoHstRow
            Return CType(Me.Rows.Find(New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType}),BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure but not the rows; InitVars then points the clone's
        ''' column fields at the clone's own columns instead of leaving them unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAACPExpoHstDataTable = CType(MyBase.Clone,BoAAACPExpoHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs an empty table of the same type, as in
        ''' Clone, so copies stay BoAAACPExpoHstDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAACPExpoHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; a name that is not in Columns leaves its field Nothing.
        ''' The names must match those used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnArchieveDate = New Global.System.Data.DataColumn("ArchieveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchieveDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranType = New Global.System.Data.DataColumn("TranType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranType)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnCummBrokerage = New Global.System.Data.DataColumn("CummBrokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummBrokerage)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this unique constraint the table's primary key over five
            ' columns, which Rows.Find needs. Two rows that differ only in CummAmount,
            ' CummBrokerage, KeyInBy or KeyInDate count as duplicates and are rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArchieveDate, Me.columnqFundCode, Me.columnqCPCode, Me.columnTranType, Me.columnqProductType}, true))
            ' Every column refuses DBNull. String limits are 15 for qFundCode, 20 for qCPCode and
            ' KeyInBy, and 3 for TranType and qProductType, so setting a 4-character TranType such
            ' as "ABCD" throws.
            Me.columnArchieveDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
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
        ''' Returns a detached row that holds each column's default; it joins the table only when
        ''' passed to AddBoAAACPExpoHstRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAACPExpoHstRow() As BoAAACPExpoHstRow
            Return CType(Me.NewRow,BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table for every new row, so every row here is a BoAAACPExpoHstRow and
        ''' the casts in Item and the event methods hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAACPExpoHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed Changed event is raised only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAACPExpoHstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanged(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied; the typed Changing event follows the base RowChanging
        ''' handlers and carries the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAACPExpoHstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanging(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
