' Defines typed DataSet table classes nested in DsProAgyBo that wrap the base DataTable with
' strongly typed rows, events and column accessors. The stored-procedure result table declares no
' columns of its own: its Add and Remove helpers go straight to Rows, and its four On-row
' overrides let the base DataTable handle each change first and then re-raise it as a typed event.
' Its shared GetTypedTableSchema builds the XML schema type used for serialization and adds the
' dataset's schema to the caller's schema set unless a byte-comparable copy is already there. The
' _AgentFundHst table holds five column fields exposed through read-only properties, a row count
' and a typed indexer, and its constructors cover plain creation, copying settings from another
' table, and runtime deserialization.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateAgentUTFTrailerHistDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateAgentUTFTrailerHistRow)
            
            ''' <summary>
            ''' Typed change events; the On-row overrides below raise them only after the base
            ''' DataTable has processed the change, passing the row already cast to the typed row
            ''' class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateAgentUTFTrailerHistRowChanging As sp_GenerateAgentUTFTrailerHistRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateAgentUTFTrailerHistRowChanged As sp_GenerateAgentUTFTrailerHistRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateAgentUTFTrailerHistRowDeleting As sp_GenerateAgentUTFTrailerHistRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateAgentUTFTrailerHistRowDeleted As sp_GenerateAgentUTFTrailerHistRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made by Newsp_GenerateAgentUTFTrailerHistRow; Rows.Add throws if the
            ''' row already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Addsp_GenerateAgentUTFTrailerHistRow(ByVal row As sp_GenerateAgentUTFTrailerHistRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Addsp_GenerateAgentUTFTrailerHistRow() As sp_GenerateAgentUTFTrailerHistRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' matches the object actually created.
                Dim rowsp_GenerateAgentUTFTrailerHistRow As sp_GenerateAgentUTFTrailerHistRow = CType(Me.NewRow,sp_GenerateAgentUTFTrailerHistRow)
                ' An upper bound of -1 gives a zero-length array, matching the table declaring no
                ' columns, so no column values are supplied.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_GenerateAgentUTFTrailerHistRow.ItemArray = columnValuesArray
                ' Adding the row fires the changing and changed events with an Add action, which
                ' reach any typed handlers through the overrides below.
                Me.Rows.Add(rowsp_GenerateAgentUTFTrailerHistRow)
                Return rowsp_GenerateAgentUTFTrailerHistRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the copy through CreateInstance, so the cast holds;
                ' InitVars then runs on the copy, though it has nothing to bind for this
                ' column-less table.
                Dim cln As sp_GenerateAgentUTFTrailerHistDataTable = CType(MyBase.Clone,sp_GenerateAgentUTFTrailerHistDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Clone depends on this override returning the derived type; a plain DataTable
                ' here would make the cast in Clone fail.
                Return New sp_GenerateAgentUTFTrailerHistDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because the table has no column fields to look up; Clone still calls it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty because there are no columns to create for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateAgentUTFTrailerHistRow() As sp_GenerateAgentUTFTrailerHistRow
                ' The returned row is detached; it joins the table only when passed to
                ' Addsp_GenerateAgentUTFTrailerHistRow or Rows.Add.
                Return CType(Me.NewRow,sp_GenerateAgentUTFTrailerHistRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base class whenever it needs a row, so every row in this table is
                ' of the typed row class.
                Return New sp_GenerateAgentUTFTrailerHistRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row class to use, for example when it builds row
                ' arrays.
                Return GetType(sp_GenerateAgentUTFTrailerHistRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first; the typed event is raised only when the hidden
                ' event field is non-Nothing, i.e. some handler is attached, so no argument object
                ' is built otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenerateAgentUTFTrailerHistRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateAgentUTFTrailerHistRowChanged(Me, New sp_GenerateAgentUTFTrailerHistRowChangeEvent(CType(e.Row,sp_GenerateAgentUTFTrailerHistRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so handlers see the row while the change
                ' is still pending.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenerateAgentUTFTrailerHistRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateAgentUTFTrailerHistRowChanging(Me, New sp_GenerateAgentUTFTrailerHistRowChangeEvent(CType(e.Row,sp_GenerateAgentUTFTrailerHistRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already in the Deleted state here, so handlers reading its current
                ' column values get a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenerateAgentUTFTrailerHistRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateAgentUTFTrailerHistRowDeleted(Me, New sp_GenerateAgentUTFTrailerHistRowChangeEvent(CType(e.Row,sp_GenerateAgentUTFTrailerHistRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its current
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenerateAgentUTFTrailerHistRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateAgentUTFTrailerHistRowDeleting(Me, New sp_GenerateAgentUTFTrailerHistRowChangeEvent(CType(e.Row,sp_GenerateAgentUTFTrailerHistRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateAgentUTFTrailerHistRow(ByVal row As sp_GenerateAgentUTFTrailerHistRow)
                ' Rows.Remove takes the row out of the collection at once rather than marking it
                ' Deleted, so no deletion is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type returned to XmlSchemaProviderAttribute callers: a
                ' sequence of two wildcard elements plus two fixed-value attributes naming the
                ' dataset namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its Namespace and its serializable
                ' schema; it holds no data.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: any number of XML Schema elements, from zero up to
                ' Decimal.MaxValue as unbounded, for an inline schema; Lax validates only what can
                ' be resolved.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: exactly one element from the diffgram namespace, since
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1; it carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace lets a reader tie the type back to the dataset that produced
                ' it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenerateAgentUTFTrailerHistDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's full schema, which the caller's schema set needs so the generated
                ' type can be resolved.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison only happens when the set already holds schemas for the same target
                ' namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1; each candidate is serialized into
                        ' s2, which is emptied with SetLength(0) before every write so leftover
                        ' bytes from the previous candidate never count.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading bytes; for example 4,210 bytes against 4,198 moves straight
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound to 0 and read in step; the loop stops
                                ' when s1 is exhausted or a pair of bytes differs, and AndAlso
                                ' ensures no byte is read once s1 is at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match: the type is returned
                                ' and dsSchema is not added, so the set does not receive a second
                                ' copy of the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate ran to the end of s1; the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentFundHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentFundHstRow)
            
            ''' <summary>
            ''' Column fields, each returned unchanged by its matching Column property.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before initialization so the structure built in InitClass
                ' belongs to the named table.
                Me.TableName = "_AgentFundHst"
                ' InitClass runs between BeginInit and EndInit, so the table stays in
                ' initialization mode while its structure is set up and leaves it only once that
                ' is done.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copy constructor: copies the source's name and its settings, not its rows or
                ' columns.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value; otherwise this table keeps its own. The source must belong
                ' to a DataSet, or table.DataSet is Nothing and these comparisons throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two separate CultureInfo objects for
                ' en-US count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's
                ' settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialization info; InitVars
                ' runs afterwards, as it does after Clone in the table above.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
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
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count; Browsable(false) keeps it out of designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentFundHstRow
                Get
                    ' Indexes Rows directly, so an index outside 0 to Count minus 1 throws, and
                    ' the cast assumes every row is an _AgentFundHstRow.
                    Return CType(Me.Rows(index),_AgentFundHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed change events for this table; handlers receive an
            ''' _AgentFundHstRowChangeEventHandler-shaped call carrying the typed row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentFundHstRowChanging As _AgentFundHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentFundHstRowChanged As _AgentFundHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentFundHstRowDeleting As _AgentFundHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentFundHstRowDeleted As _AgentFundHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
