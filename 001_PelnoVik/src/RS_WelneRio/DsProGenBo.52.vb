' Declares typed table classes nested inside the DsProGenBo dataset.
' LorvoVexCashFXAvgCostHstDataTable contributes an XML schema provider.
' spGenCashFXAvgCostDataTable is a full table with typed row access, creation, removal and row
' events. spGetPortHoldingMatchDataTable holds column fields, constructors, column accessors and
' events. Constructors set TableName and run InitClass between BeginInit and EndInit.
' DataTable.NewRow reaches NewRowFromBuilder to produce typed rows, and the row-event overrides
' turn base notifications into typed events. Both schema providers register the shared DsProGenBo
' schema in the caller's XmlSchemaSet, skipping registration when the comparison loop matches a
' schema already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' Builds the XSD complex type that XmlSerializer uses for this table and makes sure
            ''' the dataset schema is in xs. The type holds a free sequence plus two fixed
            ''' attributes naming the dataset namespace and the table type. The DsProGenBo schema is
            ''' added to xs only when no schema already under its target namespace matches it in the
            ''' byte comparison below. The same type object is returned on both paths.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema. Nothing is stored in it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Open slot for the inline XSD that can precede the data. MinOccurs 0 with
                ' MaxOccurs Decimal.MaxValue allows any number of such elements, including none.
                ' Lax processing validates them only when a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second slot for the diffgram body, the format DataTable uses to carry rows with
                ' their change state. MinOccurs 1 makes it required, and MaxOccurs is left at its
                ' default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader match the XML to this dataset namespace and to the
                ' exact table type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexCashFXAvgCostHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema comes from ds, so every call gets the same target namespace. This is
                ' what lets repeated calls find an earlier registration in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace can clash, so the comparison runs
                ' only when xs already has that namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate in xs
                        ' is serialized into s2 for comparison against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps earlier candidates' bytes from
                            ' piling up. Without it, the length check would fail for every schema
                            ' after the first.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter. For example, a 4,000-byte dataset
                            ' schema is byte-compared only against candidates that also serialize
                            ' to 4,000 bytes.
                            If (s1.Length = s2.Length) Then
                                ' Write leaves both streams positioned at their end, so they are
                                ' rewound before reading byte pairs.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has an empty body because the work happens in the
                                ' condition. Each pass reads one byte from each stream, and the
                                ' loop stops at the first unequal pair or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The method then
                                ' returns without adding, which leaves xs unchanged and avoids
                                ' registering a duplicate schema for the namespace.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return too, so both memory streams
                        ' are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or no candidate matched. Adding here puts the
                ' dataset schema into xs before the type that refers to it is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenCashFXAvgCostDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenCashFXAvgCostRow)
            
            ''' <summary>
            ''' The default constructor names the table and runs InitClass inside BeginInit/EndInit,
            ''' so the setup happens as one initialization pass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenCashFXAvgCost"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, typically when a dataset is rebuilt around a
            ''' plain DataTable of this name. table.DataSet must not be Nothing, because each
            ''' comparison reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset. Values still inherited from the dataset are left unset
                ' here, so this table goes on following whatever dataset it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name. For example, a table set to fr-FR inside an en-US
                ' dataset gets fr-FR copied, while an en-US table gets nothing copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' dataset-level value to fall back on.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base class restores the table from info, and
            ''' InitVars then runs so field state can be rebound to the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the base Rows collection and casts the result. An out-of-range index throws
            ''' from the collection, and the cast holds because NewRowFromBuilder creates every row
            ''' as spGenCashFXAvgCostRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenCashFXAvgCostRow
                Get
                    Return CType(Me.Rows(index),spGenCashFXAvgCostRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events and pass the typed row with
            ''' its action. They are raised by the On... overrides further down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanging As spGenCashFXAvgCostRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanged As spGenCashFXAvgCostRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleting As spGenCashFXAvgCostRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleted As spGenCashFXAvgCostRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was created with NewspGenCashFXAvgCostRow. Rows.Add raises the
            ''' Changing and Changed events for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call, then returns it so the caller can set
            ''' values afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                Dim rowspGenCashFXAvgCostRow As spGenCashFXAvgCostRow = CType(Me.NewRow,spGenCashFXAvgCostRow)
                ' New Object(-1) {} is a zero-length array. Assigning it as ItemArray sets no
                ' column, so the row keeps its default values when it is added.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenCashFXAvgCostRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenCashFXAvgCostRow)
                Return rowspGenCashFXAvgCostRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, which is why the cast to the
            ''' typed table succeeds. InitVars then runs on the copy so its state refers to the
            ''' copy's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spGenCashFXAvgCostDataTable = CType(MyBase.Clone,spGenCashFXAvgCostDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and other base operations call this, so every copy stays the typed class
            ''' rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGenCashFXAvgCostDataTable()
            End Function
            
            ''' <summary>
            ''' Called after cloning and deserialization. Its body is empty, so it currently rebinds
            ''' nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Its body is empty, so the default constructor adds no columns to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row that is not yet in Rows. Pass it to
            ''' AddspGenCashFXAvgCostRow to insert it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                Return CType(Me.NewRow,spGenCashFXAvgCostRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this to construct rows. Returning the typed row is what makes
            ''' every cast to spGenCashFXAvgCostRow in this class valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGenCashFXAvgCostRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates typed arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGenCashFXAvgCostRow)
            End Function
            
            ''' <summary>
            ''' The base call raises the untyped RowChanged event first, so plain DataTable handlers
            ''' run before typed ones. The typed event follows with the row cast to its typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' spGenCashFXAvgCostRowChangedEvent is the backing delegate for the event. The
                ' check skips building the event argument object when no handler is attached.
                If (Not (Me.spGenCashFXAvgCostRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanged(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the pre-change notification. A handler that throws here aborts the
            ''' row change, because DataTable raises RowChanging before committing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenCashFXAvgCostRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanging(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern after a row is deleted. The row is already in the Deleted state when
            ''' handlers run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleted(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern before a deletion, while the row still holds its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleting(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row instead of marking it Deleted. No pending delete is
            ''' left for a later update, and the Deleting and Deleted events still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Identical procedure to the LorvoVexCashFXAvgCostHstDataTable provider. Only the
            ''' fixed tableTypeName differs, so both tables register one shared DsProGenBo schema in
            ''' xs and return their own complex type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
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
                ' This fixed value must match the class name so that readers of the XML can
                ' resolve the table type.
                attribute2.FixedValue = "spGenCashFXAvgCostDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The same byte comparison as the other provider applies. If either table has
                ' already added the dataset schema to xs, the later call returns early and does
                ' not add it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' One DataColumn reference per column of the table. Most are exposed through the
            ''' read-only ...Column properties below, so callers can use them without looking
            ''' columns up by name string.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnAdjUFV As Global.System.Data.DataColumn
            
            Private columnCurUFV As Global.System.Data.DataColumn
            
            Private columnExtUFV As Global.System.Data.DataColumn
            
            Private columnDiffCheck As Global.System.Data.DataColumn
            
            Private columnExtFundCode As Global.System.Data.DataColumn
            
            Private columnExtStockCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnSecDesc As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnMatchStatus As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The default constructor names the table spGetPortHoldingMatch and runs InitClass
            ''' inside BeginInit/EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetPortHoldingMatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rules as the spGenCashFXAvgCostDataTable constructor. Settings inherited
            ''' from the dataset are left unset, and table.DataSet must not be Nothing.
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
            ''' After the base class restores the table, InitVars runs so that field state can
            ''' follow the deserialized columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field as it currently stands. Its value comes from whatever
            ''' initialization code last set it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdjUFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAdjUFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurUFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurUFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiffCheckColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiffCheck
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events for this table. Each handler has the
            ''' spGetPortHoldingMatchRowChangeEventHandler signature.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
