' Supplies parts of the typed DsProGenBo dataset: the XML schema hook for
' LorvoVexCashFXAvgCostHstDataTable, the whole spGenCashFXAvgCostDataTable class, and the column
' fields, accessors and events of spGetPortHoldingMatchDataTable. Each GetTypedTableSchema method
' describes its table to XML serialization as open content plus a diffgram, tagged with the
' dataset namespace and the table type name. It also adds the dataset's schema to the caller's
' XmlSchemaSet unless a byte comparison finds that schema already there. Typed rows come from the
' DataTable base through NewRowFromBuilder, and the On* overrides turn base row notifications into
' typed events.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Linq
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the schema set holds the
            ''' dataset schema that the type depends on. A new DsProGenBo supplies the namespace and
            ''' schema, so this method needs no existing dataset instance. The returned type does
            ''' not list columns: it allows any XSD elements followed by a diffgram, and two fixed
            ''' attributes name the dataset namespace and this table type. The dataset schema is
            ''' added to xs unless the set already has a schema in the same target namespace whose
            ''' written bytes the comparison below accepts as equal.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is built only to read its Namespace and serializable schema; no
                ' rows are loaded into it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Zero to unbounded elements from the XSD namespace, because Decimal.MaxValue
                ' stands for an unbounded MaxOccurs. This lets an inline schema come before the
                ' data. Lax processing validates those elements only where a matching declaration
                ' exists.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' A diffgram element is required, with MinOccurs 1, so the serialized table
                ' carries its rows in DataSet diffgram form.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attributes let a reader of the schema find the dataset namespace and the
                ' table type this complex type stands for.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexCashFXAvgCostHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the dataset's whole XSD. Its TargetNamespace is
                ' the key for both the duplicate check and the final Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace can be
                ' duplicates, so the byte comparison runs only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. s2 is truncated and
                        ' rewritten for each candidate, so one buffer serves every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without reading
                            ' any bytes. For example, 1200 bytes against 1180 bytes moves straight
                            ' to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams, so they advance in
                                ' step. The loop stops at the end of s1 or when a test finds two
                                ' different bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan stops at the end of s1, the code treats this
                                ' candidate as the same schema. It returns without adding a copy,
                                ' which would otherwise register the target namespace twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema exists under this namespace or no candidate was accepted,
                ' so the dataset schema is registered once here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenCashFXAvgCostDataTable
            Inherits TypedTableBase(Of spGenCashFXAvgCostRow)
            
            ''' <summary>
            ''' Creates an empty standalone table. InitClass runs between BeginInit and EndInit, so
            ''' any schema work is finished before the table leaves initialization.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must match the name the dataset and its XML use for this table,
                ' or merges and reads will not map rows to it.
                Me.TableName = "spGenCashFXAvgCost"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table so this typed table can stand in for it. The
            ''' table must belong to a DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is set only when it differs from the dataset's value, so a
                ' table that follows the dataset keeps following it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name. An explicit locale is copied only
                ' when it differs, so the dataset's own locale is otherwise kept.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is set only when the source table
                ' overrides the dataset's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a check, because the dataset
                ' provides no value for the table to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Runs when the table is deserialized. The base constructor restores the schema and
            ''' rows from info.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' InitVars must follow the base constructor, because only then do the deserialized
                ' columns exist for column fields to point at.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the same count as Rows.Count. Browsable(false) keeps the property out of
            ''' design-time property lists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row at index to the typed row. The cast holds because
            ''' NewRowFromBuilder creates every row of this table, and an index out of range fails
            ''' in Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenCashFXAvgCostRow
                Get
                    Return CType(Me.Rows(index),spGenCashFXAvgCostRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events below are raised by the On* overrides after the base DataTable
            ''' handlers have run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanging As spGenCashFXAvgCostRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanged As spGenCashFXAvgCostRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleting As spGenCashFXAvgCostRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleted As spGenCashFXAvgCostRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewspGenCashFXAvgCostRow or NewRow. Adding a row that already
            ''' belongs to a table throws from Rows.Add.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it from a value array and adds it in one call, returning the
            ''' added row so the caller can keep using it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                Dim rowspGenCashFXAvgCostRow As spGenCashFXAvgCostRow = CType(Me.NewRow,spGenCashFXAvgCostRow)
                ' The value array is empty, so assigning ItemArray sets no column values and the
                ' row keeps its defaults.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenCashFXAvgCostRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenCashFXAvgCostRow)
                Return rowspGenCashFXAvgCostRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, so the cast to this type
            ''' succeeds. The copy has the schema but no rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spGenCashFXAvgCostDataTable = CType(MyBase.Clone,spGenCashFXAvgCostDataTable)
                ' The clone has its own DataColumn objects, so InitVars must rebind the column
                ' fields to them. Without it, the fields would still point at the original's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this to get an instance of the typed class rather than
            ''' a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGenCashFXAvgCostDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds column fields to this instance's columns after Clone or deserialization.
            ''' This table declares no column fields, so there is nothing to rebind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                
            End Sub
            
            ''' <summary>
            ''' Runs once from the public constructor inside BeginInit and EndInit to define the
            ''' table's columns. No columns are added here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast always gets a
            ''' spGenCashFXAvgCostRow. The row is detached until it is added to Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                Return CType(Me.NewRow,spGenCashFXAvgCostRow)
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this for every row it creates, including rows made while
            ''' loading or merging data, which keeps every row in Rows of the typed class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGenCashFXAvgCostRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the DataTable base which row class to use when it creates arrays of rows for
            ''' this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGenCashFXAvgCostRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the DataTable's own RowChanged listeners fire before
            ''' the typed event. The typed event wraps the same row and action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, so no event
                ' argument object is built in that case.
                If (Not (Me.spGenCashFXAvgCostRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanged(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row change is committed. A handler that throws here stops the
            ''' change, because the exception leaves the base DataTable before the change is
            ''' applied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenCashFXAvgCostRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanging(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a delete. The row is still passed, but in the Deleted state, so its
            ''' current values can no longer be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleted(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete, while the row's values can still be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleting(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and accepts in one step, so the row is removed outright and no
            ''' pending deletion is left for a later database update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction and duplicate check as the LorvoVexCashFXAvgCostHstDataTable
            ''' version. Only the tableTypeName value differs, so a change to one copy of the logic
            ''' should be made to the other. XmlSchemaProviderAttribute on this class names this
            ''' method, and XmlSerializer calls it to get the schema for the type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value must match the class name, because it is how a schema reader tells
                ' which typed table the complex type belongs to.
                attribute2.FixedValue = "spGenCashFXAvgCostDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As in the other version, candidates are compared only within the dataset's
                ' target namespace, and a match returns early without adding to xs.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan stops at the end of s1, the candidate is taken as
                                ' already registered and the type is returned at once. The Finally
                                ' block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' If no candidate was accepted, the dataset schema is added exactly once here
                ' before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' Each field holds one of this table's DataColumn objects. The read-only properties
            ''' below expose them, so callers can read typed row values and build filters without
            ''' repeating column-name strings.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnAdjUFV As DataColumn
            
            Private columnCurUFV As DataColumn
            
            Private columnExtUFV As DataColumn
            
            Private columnDiffCheck As DataColumn
            
            Private columnExtFundCode As DataColumn
            
            Private columnExtStockCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnSecDesc As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnMatchStatus As DataColumn
            
            ''' <summary>
            ''' Creates a standalone table named for its result set. Column setup runs inside
            ''' BeginInit and EndInit through InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetPortHoldingMatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rules as the other typed table: case sensitivity, locale and namespace are
            ''' taken only where they differ from the source table's DataSet, which must not be
            ''' Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Deserialization constructor. InitVars runs after the base has restored the columns,
            ''' so the column fields point at this instance's columns and not at Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field bound to this instance. After Clone or
            ''' deserialization, it reflects the columns that InitVars bound.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdjUFVColumn() As DataColumn
                Get
                    Return Me.columnAdjUFV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurUFVColumn() As DataColumn
                Get
                    Return Me.columnCurUFV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiffCheckColumn() As DataColumn
                Get
                    Return Me.columnDiffCheck
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecDescColumn() As DataColumn
                Get
                    Return Me.columnSecDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events carry a spGetPortHoldingMatchRow and the DataRowAction, so
            ''' handlers need no cast from DataRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
