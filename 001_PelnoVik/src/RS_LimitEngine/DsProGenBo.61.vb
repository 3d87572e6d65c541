' Extends the typed DataSet DsProGenBo with nested typed tables: the XML schema provider of
' LorvoVexCashFXAvgCostHstDataTable, a complete spGenCashFXAvgCostDataTable that defines no
' columns, and the column fields and accessors of spGetPortHoldingMatchDataTable.
' XmlSchemaProviderAttribute names GetTypedTableSchema, so XML serialization calls it to get a
' wrapper type for the table. The same call registers the whole dataset schema in the caller's
' XmlSchemaSet. New rows come from NewRowFromBuilder as typed rows, and the OnRow overrides
' re-raise each DataTable row event as a typed event after the base handling. Constructors run
' InitClass between BeginInit and EndInit, or copy settings from another table; after
' deserialization or Clone, InitVars re-points the column fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table and makes sure
            ''' the dataset schema is in xs. The type is a sequence of any elements from the XML
            ''' Schema namespace followed by one diffgram element, with two attributes fixed to the
            ''' dataset namespace and this class name. The dataset schema is added to xs unless the
            ''' comparison below finds a matching schema already there. Each call builds a new
            ''' DsProGenBo just to read its Namespace and schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' This first wildcard takes the inline schema written ahead of the data; MinOccurs
                ' 0 and MaxOccurs Decimal.MaxValue allow none or any number of such elements.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax validates an element only when xs has a declaration for it and skips it
                ' otherwise, so unknown schema content does not fail the read.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a document can only carry this exact namespace, which ties
                ' the payload to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexCashFXAvgCostHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole dataset is used, not one for this table, so every table
                ' of DsProGenBo registers the same schema and the comparison below stops repeats.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Comparison only happens when xs already holds schemas for the target namespace;
                ' otherwise the schema is added directly. Each candidate is written to s2 and
                ' compared with the dataset schema in s1, first by length and then byte by byte.
                ' For example, when two tables of the same dataset are serialized, the first call
                ' adds the schema and the second call finds it and returns early.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for each candidate, so it is emptied before writing;
                            ' otherwise the bytes of the previous candidate would stay and the
                            ' lengths would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, so streams of different sizes are
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty; the condition itself reads one byte from
                                ' each stream. It stops at the end of s1 or when the two bytes
                                ' just read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every way out, including the
                        ' early Return and an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spGenCashFXAvgCostDataTable
            Inherits TypedTableBase(Of spGenCashFXAvgCostRow)
            
            ''' <summary>
            ''' Creates an empty table named spGenCashFXAvgCost. InitClass adds no columns, so the
            ''' table has no schema of its own until columns are added from outside.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenCashFXAvgCost"
                ' BeginInit and EndInit wrap InitClass so that anything InitClass sets up is
                ' applied together when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps settings of an existing table. CaseSensitive, Locale and Namespace are copied
            ''' only when they differ from the owning DataSet, so values the source table inherits
            ''' stay inherited. The source table must belong to a DataSet, otherwise reading
            ''' table.DataSet in the comparisons throws a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, not by reference.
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
            ''' Deserialization constructor: the base restores the table from info, then InitVars
            ''' re-points the column fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenCashFXAvgCostRow
                Get
                    ' The cast always works for rows of this table because NewRowFromBuilder
                    ' creates only spGenCashFXAvgCostRow; an index out of range throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),spGenCashFXAvgCostRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, each only when it has at
            ''' least one subscriber.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanging As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowChanged As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleting As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenCashFXAvgCostRowDeleted As spGenCashFXAvgCostRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' The row should come from NewspGenCashFXAvgCostRow; the Rows collection rejects a
                ' row that belongs to another table or is already added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                Dim rowspGenCashFXAvgCostRow As spGenCashFXAvgCostRow = CType(Me.NewRow,spGenCashFXAvgCostRow)
                ' An empty value array matches the zero columns InitClass defines, so the added
                ' row carries no values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenCashFXAvgCostRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenCashFXAvgCostRow)
                Return rowspGenCashFXAvgCostRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Base Clone creates the copy through CreateInstance, which is why the cast to
                ' this type holds. InitVars then points the column fields at the clone's own
                ' columns instead of the source table's columns.
                Dim cln As spGenCashFXAvgCostDataTable = CType(MyBase.Clone,spGenCashFXAvgCostDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and copy operations call this factory, so they produce the typed
                ' subclass and not a plain DataTable.
                Return New spGenCashFXAvgCostDataTable()
            End Function
            
            ''' <summary>
            ''' Empty because this table keeps no column fields to re-point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Empty, so the table defines no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenCashFXAvgCostRow() As spGenCashFXAvgCostRow
                ' The new row is detached until it is passed to AddspGenCashFXAvgCostRow or
                ' Rows.Add.
                Return CType(Me.NewRow,spGenCashFXAvgCostRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates goes through this factory, so all rows are
                ' spGenCashFXAvgCostRow.
                Return New spGenCashFXAvgCostRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table the row type, so typed row arrays are built with
                ' spGenCashFXAvgCostRow.
                Return GetType(spGenCashFXAvgCostRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain RowChanged event run before
                ' typed subscribers. The hidden backing field is checked so event args are only
                ' allocated when someone listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenCashFXAvgCostRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanged(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so a typed subscriber that throws here
                ' cancels the change just as a RowChanging handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenCashFXAvgCostRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowChanging(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Typed subscribers see the row after the base has marked it deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleted(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion, while the row still holds its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenCashFXAvgCostRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenCashFXAvgCostRowDeleting(Me, New spGenCashFXAvgCostRowChangeEvent(CType(e.Row,spGenCashFXAvgCostRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenCashFXAvgCostRow(ByVal row As spGenCashFXAvgCostRow)
                ' Rows.Remove takes the row out of the collection outright, unlike DataRow.Delete,
                ' so it is not kept as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same layout and duplicate check as the schema function of
            ''' LorvoVexCashFXAvgCostHstDataTable, with tableTypeName fixed to
            ''' spGetPortHoldingMatch's sibling name spGenCashFXAvgCostDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                attribute2.FixedValue = "spGenCashFXAvgCostDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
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
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' Each field holds one DataColumn of this table and is returned as is by the matching
            ''' Column property; a field read before it is assigned gives Nothing.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' columnAdjUFV, columnCurUFV and columnExtUFV are three separate columns; nothing here
            ''' relates their values.
            ''' </summary>
            Private columnAdjUFV As DataColumn
            
            Private columnCurUFV As DataColumn
            
            Private columnExtUFV As DataColumn
            
            Private columnDiffCheck As DataColumn
            
            ''' <summary>
            ''' columnExtFundCode and columnExtStockCode are kept apart from columnqFundCode and
            ''' columnqStockCode, so rows can hold both sets of codes side by side.
            ''' </summary>
            Private columnExtFundCode As DataColumn
            
            Private columnExtStockCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnSecDesc As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            ''' <summary>
            ''' columnqProductType and columnMatchStatus are held like the other fields.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            Private columnMatchStatus As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named spGetPortHoldingMatch and runs InitClass between
            ''' BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetPortHoldingMatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Follows the same copy rules as the spGenCashFXAvgCostDataTable wrapping constructor;
            ''' the source table must also belong to a DataSet here.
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
            ''' The base restores the table from info, and InitVars then re-points the column
            ''' fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored field without a lookup by name, so a renamed column is still
            ''' found.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' The AdjUFV, CurUFV and ExtUFV accessors each return their own column object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdjUFVColumn() As DataColumn
                Get
                    Return Me.columnAdjUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurUFVColumn() As DataColumn
                Get
                    Return Me.columnCurUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtUFVColumn() As DataColumn
                Get
                    Return Me.columnExtUFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiffCheckColumn() As DataColumn
                Get
                    Return Me.columnDiffCheck
                End Get
            End Property
            
            ''' <summary>
            ''' ExtFundCodeColumn and ExtStockCodeColumn return the Ext columns, not the q columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFundCodeColumn() As DataColumn
                Get
                    Return Me.columnExtFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtStockCodeColumn() As DataColumn
                Get
                    Return Me.columnExtStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecDescColumn() As DataColumn
                Get
                    Return Me.columnSecDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the StockCurrency column object in the same way as the accessors above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
