' Defines two strongly typed tables nested in the DsProGenBo dataset: one whose rows hold a single
' read-only TestMessage string, and one of nine columns that is searched by qMasterFlag,
' HistoryDate and qMasterID. NewRow goes through NewRowFromBuilder, so new rows are of the typed
' row classes; they are filled by position through ItemArray and then attached with Rows.Add. Each
' table keeps its DataColumn objects in fields, and InitVars looks them up again by name after
' Clone and after deserialization. Base row events are passed on as typed events, and
' GetTypedTableSchema builds the table's XML schema type and registers the dataset schema in a
' schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodZeroPriceCheckPDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base handling, with the row cast to
        ''' sp_EodZeroPriceCheckPDTRow and the base action passed through unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodZeroPriceCheckPDTRowDeleted As sp_EodZeroPriceCheckPDTRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row the caller already made, normally through Newsp_EodZeroPriceCheckPDTRow;
        ''' a row that belongs to another table or is already attached makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call and returns it so the caller can still
        ''' read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodZeroPriceCheckPDTRow(ByVal TestMessage As String) As sp_EodZeroPriceCheckPDTRow
            ' The cast works because NewRowFromBuilder makes NewRow return an
            ' sp_EodZeroPriceCheckPDTRow.
            Dim rowsp_EodZeroPriceCheckPDTRow As sp_EodZeroPriceCheckPDTRow = CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
            ' Values go by column position, and this table has a single column, so the array holds
            ' just the message.
            Dim columnValuesArray() As Object = New Object() {TestMessage}
            ' The value is set while the row is still detached; TestMessage is read-only, so
            ' changing it after Rows.Add would throw.
            rowsp_EodZeroPriceCheckPDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_EodZeroPriceCheckPDTRow)
            Return rowsp_EodZeroPriceCheckPDTRow
        End Function
        
        ''' <summary>
        ''' Returns a schema copy of the table as the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_EodZeroPriceCheckPDTDataTable = CType(MyBase.Clone,sp_EodZeroPriceCheckPDTDataTable)
            ' The cached column field of the copy must point to the copy's own TestMessage column,
            ' so it is looked up again by name; without this step the field could still point to a
            ' column that is not in the copy's Columns collection.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new empty table of the same kind, for
        ''' example when cloning, so the result keeps the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_EodZeroPriceCheckPDTDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the cached column field to the column that already exists in Columns, matched by
        ''' name; if no column named TestMessage exists, the field becomes Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTestMessage = MyBase.Columns("TestMessage")
        End Sub
        
        ''' <summary>
        ''' Builds the table's only column and its rules from scratch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A string column with no expression that is written as a child element when the table
            ' is serialized to XML.
            Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMessage)
            ' Read-only columns accept a value only before the row is added to the table, which is
            ' why the Add overload fills ItemArray first.
            Me.columnTestMessage.ReadOnly = true
            ' Assigning a string longer than 4000 characters to this column throws an
            ' ArgumentException.
            Me.columnTestMessage.MaxLength = 4000
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema; it is not in Rows until it is passed to
        ''' Addsp_EodZeroPriceCheckPDTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_EodZeroPriceCheckPDTRow() As sp_EodZeroPriceCheckPDTRow
            Return CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to create each row, and the casts in the Add and New methods depend on
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_EodZeroPriceCheckPDTRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class to use when it builds typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_EodZeroPriceCheckPDTRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, so handlers on the plain RowChanged event fire before
        ''' handlers on the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing field so that no typed event arguments are created when
            ' nobody is listening.
            If (Not (Me.sp_EodZeroPriceCheckPDTRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowChanged(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but before the change takes effect, so a typed handler
        ''' that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodZeroPriceCheckPDTRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowChanging(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes on the deleted notification; the row is already in the Deleted state here, so
        ''' reading its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowDeleted(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodZeroPriceCheckPDTRowDeleting(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' deletion is kept for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It is a sequence of any number of XML Schema
        ''' elements followed by one diffgram element, plus fixed attributes naming the dataset
        ''' namespace and the table class. The dataset's own schema is also added to xs unless a
        ''' matching one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset gives access to the namespace and the serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' where an inline schema can appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In the schema object model, Decimal.MaxValue as MaxOccurs means unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The attribute is fixed to the dataset's namespace, so a document with another value
            ' fails validation against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodZeroPriceCheckPDTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole dataset is written into xs; the returned complex type only
            ' refers to it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace does a byte
            ' comparison take place; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written to memory once, and each existing schema
                    ' with the same target namespace is written to a second buffer in turn for
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The buffer is cleared before each write so that bytes left from a longer
                        ' schema examined earlier cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading; for example,
                        ' lengths of 120 and 118 bytes go straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of the first stream
                            ' or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end counts as a match, so the existing schema is kept
                            ' and the type is returned without adding a second copy.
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
            ' Reached when there is no schema for this target namespace or when no existing one
            ' counted as a match.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexMasterExtHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtHstRow)
        
        ''' <summary>
        ''' Creates an empty table with its columns. BeginInit and EndInit wrap InitClass so that
        ''' the column set-up is finished as one step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must stay the same, because the dataset and XML serialization find the
            ' table by it.
            Me.TableName = "LorvoVexMasterExtHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table and creates no columns. The table
        ''' must belong to a DataSet, because each check reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the dataset's setting, so a
            ' value the source simply took from its dataset is not fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name; with en-US on both sides nothing is
            ' copied, and the dataset's locale still applies.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, without comparing them to the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used during deserialization. The base constructor rebuilds the columns from the
        ''' serialized data, and InitVars then points the cached fields at those columns; without it
        ''' every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qLoanAccCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqLoanAccCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntEarnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntEarned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntCapitaliseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntCapitalise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PenaltyIntPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenaltyIntPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpensePaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpensePaid
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids, which would otherwise show it next to the column
        ''' properties.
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
        ''' Returns the row at a position in Rows, cast to the typed row class; an index outside 0
        ''' to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexMasterExtHstRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a fully filled row in one call. The argument order is the column order and ends up
        ''' in ItemArray as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
            Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
            ' Each value goes to the column at the same position, so changing the argument order
            ' or the column order without the other moves data into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
            rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexMasterExtHstRow)
            Return rowLorvoVexMasterExtHstRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by its three-part key and returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
            ' Rows.Find uses the table's primary key and expects the values in the key's column
            ' order; it throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
        End Function
        
        ''' <summary>
        ''' Works like the other table's Clone, and InitVars rebinds all nine cached column fields
        ''' in the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Creates the typed empty table that the base class uses for clones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexMasterExtHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each of the nine columns by name. It runs after Clone and after
        ''' deserialization, and a renamed column leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqLoanAccCode = MyBase.Columns("qLoanAccCode")
            Me.columnIntEarned = MyBase.Columns("IntEarned")
            Me.columnIntPaid = MyBase.Columns("IntPaid")
            Me.columnIntCapitalise = MyBase.Columns("IntCapitalise")
            Me.columnPenaltyIntPaid = MyBase.Columns("PenaltyIntPaid")
            Me.columnExpensePaid = MyBase.Columns("ExpensePaid")
        End Sub
        
    End Class
    
End Class
End Namespace
