' Defines typed tables nested in the DsProGenBo data set. The first table adds no columns of its
' own, so rows made by its parameterless add method get an empty value array. It wraps the base
' DataTable row events in typed events that hand subscribers the row already cast to its row
' class. Rows come from NewRow, which the base routes through NewRowFromBuilder, so every row in
' the collection is of the typed class; the indexer and the event raisers rely on that when they
' cast. GetTypedTableSchema supplies the XML schema type for serializing the table and adds the
' data set schema to the caller's set unless its byte scan finds a matching copy already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    ''' <summary>
    ''' Typed table whose rows are spXenosFWDMaturityReconRow; the XmlSchemaProvider attribute makes
    ''' XML serialization take its schema from GetTypedTableSchema.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spXenosFWDMaturityReconDataTable
        Inherits TypedTableBase(Of spXenosFWDMaturityReconRow)
        
        ''' <summary>
        ''' The name is set before BeginInit so the table is already named while InitClass runs, and
        ''' EndInit marks initialization complete; InitClass here adds nothing, so a new table has
        ''' zero columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spXenosFWDMaturityRecon"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from a table that belongs to a data set; table.DataSet is read directly,
        ''' so a table without one makes this throw NullReferenceException. Columns and rows are not
        ''' copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' own data set, so otherwise they keep following the owning set; Prefix and
            ' MinimumCapacity below are always copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects that both print
            ' as the same name count as equal.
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
        ''' Deserialization path: the base restores the table from info first, then InitVars
        ''' refreshes cached column references, which for this table is a no-op.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Size of Rows, which still includes rows marked Deleted until changes are accepted;
        ''' Browsable(false) hides it from designers.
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
        ''' Casts Rows(index) to the typed row; an index outside 0 to Count-1 throws from the Rows
        ''' collection, and the cast holds because NewRowFromBuilder makes every row typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spXenosFWDMaturityReconRow
            Get
                Return CType(Me.Rows(index),spXenosFWDMaturityReconRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised by the OnRow overrides below only after the base handling has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spXenosFWDMaturityReconRowChanging As spXenosFWDMaturityReconRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spXenosFWDMaturityReconRowChanged As spXenosFWDMaturityReconRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spXenosFWDMaturityReconRowDeleting As spXenosFWDMaturityReconRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spXenosFWDMaturityReconRowDeleted As spXenosFWDMaturityReconRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made beforehand, normally by NewspXenosFWDMaturityReconRow; Rows.Add throws
        ''' if the row already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds in one step. New Object(-1) is a zero-length array, matching the
        ''' zero columns, so assigning ItemArray sets no fields; the row is returned already in
        ''' Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
            Dim rowspXenosFWDMaturityReconRow As spXenosFWDMaturityReconRow
            rowspXenosFWDMaturityReconRow = CType(Me.NewRow,spXenosFWDMaturityReconRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowspXenosFWDMaturityReconRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspXenosFWDMaturityReconRow)
            Return rowspXenosFWDMaturityReconRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance, which returns this class, so the
        ''' cast succeeds; InitVars then points the copy's cached references at its own columns
        ''' rather than the source's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spXenosFWDMaturityReconDataTable = CType(MyBase.Clone,spXenosFWDMaturityReconDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Overridden so base operations that make a fresh table, such as Clone, produce this typed
        ''' class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spXenosFWDMaturityReconDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds cached column fields after cloning or deserialization; this table caches none,
        ''' so the body is empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Runs inside BeginInit/EndInit during construction; it is empty, which is why the table
        ''' has no columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over NewRow; the row is detached and appears in Rows only after it is
        ''' passed to AddspXenosFWDMaturityReconRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspXenosFWDMaturityReconRow() As spXenosFWDMaturityReconRow
            Return CType(Me.NewRow,spXenosFWDMaturityReconRow)
        End Function
        
        ''' <summary>
        ''' The base calls this whenever a row is made, which is what keeps every row of this table
        ''' an instance of the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spXenosFWDMaturityReconRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it builds row arrays for this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spXenosFWDMaturityReconRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, then the typed event fires only if the hidden Event field
        ''' shows a subscriber, so no event args are built when nobody listens; e.Action carries the
        ''' kind of change, such as Add or Change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spXenosFWDMaturityReconRowChangedEvent) Is Nothing) Then
                RaiseEvent spXenosFWDMaturityReconRowChanged(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a change is applied, so a typed handler sees the row while the
        ''' change is still pending.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spXenosFWDMaturityReconRowChangingEvent) Is Nothing) Then
                RaiseEvent spXenosFWDMaturityReconRowChanging(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fired after the base finishes a delete, with the row cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spXenosFWDMaturityReconRowDeletedEvent) Is Nothing) Then
                RaiseEvent spXenosFWDMaturityReconRowDeleted(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fired before a delete completes, after the base OnRowDeleting has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spXenosFWDMaturityReconRowDeletingEvent) Is Nothing) Then
                RaiseEvent spXenosFWDMaturityReconRowDeleting(Me, New spXenosFWDMaturityReconRowChangeEvent(CType(e.Row,spXenosFWDMaturityReconRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
        ''' Deleted, so no pending deletion remains; a row not in this table makes it throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespXenosFWDMaturityReconRow(ByVal row As spXenosFWDMaturityReconRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type XmlSerializer uses for this table: a sequence of elements from
        ''' the XSD namespace, zero or more, then one diffgram element, plus fixed namespace and
        ''' tableTypeName attributes naming the data set namespace and this table class. As a side
        ''' effect the data set schema may be added to xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh DsProGenBo supplies both the namespace value and the data set schema.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs stays at its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spXenosFWDMaturityReconDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already has schemas under the same target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the candidate schema's bytes once; s2 is cleared with SetLength(0)
                    ' and reused for each existing schema in turn.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without scanning; only equal
                        ' lengths, e.g. 2048 and 2048 bytes, go on to the byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams; the loop stops at the
                            ' end of s1 or at a pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan has reached the end of s1 the existing schema is kept
                            ' and the type returned without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema passed the scan or none shared the namespace, so the
            ' data set schema is registered in xs here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAPHMTempTrnDataTable
        Inherits TypedTableBase(Of BoAAAPHMTempTrnRow)
        
        ''' <summary>
        ''' Cached column objects, one field per column, returned by the read-only properties below;
        ''' each stays Nothing until something assigns it.
        ''' </summary>
        Private columnValueDate As DataColumn
        
        Private columnExtFundCode As DataColumn
        
        Private columnExtStockCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnExtUFV As DataColumn
        
        ''' <summary>
        ''' Same construction order as the first table: the name is set first, then InitClass runs
        ''' between BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAPHMTempTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Follows the same copying rules as the first table: the source must belong to a data set,
        ''' and CaseSensitive, Locale and Namespace are copied only where they differ from it.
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
        ''' The base restores the table from info, then InitVars is called to refresh the cached
        ''' column fields for the restored table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field directly, avoiding a lookup in Columns by
        ''' name on every access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtUFVColumn() As DataColumn
            Get
                Return Me.columnExtUFV
            End Get
        End Property
        
        ''' <summary>
        ''' Size of Rows, counting rows marked Deleted until changes are accepted.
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
        ''' Casts Rows(index) to BoAAAPHMTempTrnRow; an out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMTempTrnRow
            Get
                Return CType(Me.Rows(index),BoAAAPHMTempTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed change events for this table, carrying the row as BoAAAPHMTempTrnRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowChanging As BoAAAPHMTempTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMTempTrnRowChanged As BoAAAPHMTempTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
