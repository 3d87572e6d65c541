' Defines part of a typed DataSet: the end of one table class and a complete second table class
' with six columns keyed by qTempTrnID. Each table creates typed rows through NewRow and
' NewRowFromBuilder, and forwards the base row events as typed events. It keeps column references
' in fields, filled by InitClass when the table is built from scratch and by InitVars when columns
' already exist after a clone or deserialization. GetTypedTableSchema gives XML serialization a
' schema type for a table and adds the whole dataset schema to the caller's schema set unless an
' equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
        
        ''' <summary>
        ''' Creates a detached row through NewRow, which goes through the NewRowFromBuilder
        ''' override, so the cast to the typed row always succeeds; the row joins the table only
        ''' when it is added to Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow() As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table builds comes through here, which is what makes the casts in the
        ''' New...Row method and in the change events valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it needs arrays of
        ''' rows of the right type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so plain RowChanged subscribers are notified, then the typed
        ''' event is raised only when its backing field is set, meaning at least one typed handler
        ''' is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged: the base event fires first, then the typed Changing event
        ''' if anyone subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a delete; the row passed on is the deleted row, cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete goes through, after the base Deleting handlers have run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection rather than marking it Deleted, so no
        ''' pending delete stays behind for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on the table class, and called with the schema
        ''' set being built. It returns a complex type that allows any number of XML Schema elements
        ''' followed by one diffgram element, with fixed attributes for the dataset namespace and
        ''' the table type name. As a side effect it adds the dataset's own schema to xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated; Lax validates content only where a matching schema is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
            ' after the schema elements.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values tie the XML to this dataset's namespace, so a reader can
            ' check that it is reading the matching type.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The serializable schema covers the whole dataset, not just this table, which is why
            ' each table's provider tries to add the same schema.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already holds schemas for the dataset's
            ' target namespace; otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1; each candidate is written
                    ' into s2, which is emptied with SetLength(0) first so earlier bytes do not
                    ' remain.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte walk runs only on
                        ' equal lengths; both positions are reset because writing left them at the
                        ' end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and keeps going while they
                            ' are equal and s1 has bytes left.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the schema is taken as
                            ' already present and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return and on normal exit
                    ' from the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; a different schema
            ' with the same target namespace leads to a second entry in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spFOAAATrnProcessDataTable
        Inherits TypedTableBase(Of spFOAAATrnProcessRow)
        
        ''' <summary>
        ''' These fields stay Nothing until InitClass or InitVars runs; the column properties below
        ''' just return them.
        ''' </summary>
        Private columnqTempTrnID As DataColumn
        
        Private columnqUploadID As DataColumn
        
        Private columnMsg As DataColumn
        
        Private columnErrMsg As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnqMasterID As DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the columns and Constraint1 are created on a named
        ''' table; BeginInit and EndInit bracket the setup as a single initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spFOAAATrnProcess"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so otherwise they follow whatever DataSet this table joins. The source table
        ''' must belong to a DataSet, because table.DataSet is read without a check.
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
        ''' The base constructor restores columns from the serialized data, so InitVars only needs
        ''' to rebind the fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTempTrnIDColumn() As DataColumn
            Get
                Return Me.columnqTempTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUploadIDColumn() As DataColumn
            Get
                Return Me.columnqUploadID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsgColumn() As DataColumn
            Get
                Return Me.columnMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrMsgColumn() As DataColumn
            Get
                Return Me.columnErrMsg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted and not yet accepted.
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
        ''' Indexes Rows directly and casts, so an index outside 0 to Count minus 1 throws rather
        ''' than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessRow
            Get
                Return CType(Me.Rows(index),spFOAAATrnProcessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow... overrides further down, each after the
        ''' matching base event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessRowChanging As spFOAAATrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessRowChanged As spFOAAATrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessRowDeleting As spFOAAATrnProcessRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spFOAAATrnProcessRowDeleted As spFOAAATrnProcessRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewspFOAAATrnProcessRow and not already be attached;
        ''' Rows.Add enforces the unique, non-null qTempTrnID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position, so the array order must match the column order in
        ''' InitClass: qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID. A repeated
        ''' qTempTrnID makes Rows.Add throw, and a qTempTrnID longer than 19 characters is rejected
        ''' when ItemArray is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspFOAAATrnProcessRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessRow
            Dim rowspFOAAATrnProcessRow As spFOAAATrnProcessRow = CType(Me.NewRow,spFOAAATrnProcessRow)
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
            rowspFOAAATrnProcessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspFOAAATrnProcessRow)
            Return rowspFOAAATrnProcessRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set up by Constraint1, so the single lookup value is a qTempTrnID;
        ''' returns Nothing when no row has that key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessRow
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessRow)
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema into a new instance from CreateInstance, and InitVars
        ''' then points the clone's fields at its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spFOAAATrnProcessDataTable = CType(MyBase.Clone,spFOAAATrnProcessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base table calls this when it needs an empty table of the same typed class, for
        ''' example during Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spFOAAATrnProcessDataTable()
        End Function
        
        ''' <summary>
        ''' Lookup is by column name, so a renamed or missing column leaves its field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
            Me.columnqUploadID = MyBase.Columns("qUploadID")
            Me.columnMsg = MyBase.Columns("Msg")
            Me.columnErrMsg = MyBase.Columns("ErrMsg")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
        End Sub
        
        ''' <summary>
        ''' Columns are added in the order that ItemArray and the value-based Add overload rely on;
        ''' changing this order shifts every positional value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqUploadID = New DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUploadID)
            Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg)
            Me.columnErrMsg = New DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrMsg)
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            ' The third argument True makes this unique constraint the table's primary key, which
            ' FindByqTempTrnID depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTempTrnID}, true))
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            ' MaxLength applies only to string columns: 19 for qTempTrnID, 50 for qUploadID and
            ' 1000 for qMasterID, while 2147483647 (Integer.MaxValue) gives Msg and ErrMsg no
            ' practical limit; PassFlag is an Integer and has none.
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqUploadID.MaxLength = 50
            Me.columnMsg.MaxLength = 2147483647
            Me.columnErrMsg.MaxLength = 2147483647
            Me.columnqMasterID.MaxLength = 1000
        End Sub
        
        ''' <summary>
        ''' The new row starts with default column values and is not part of Rows until one of the
        ''' Add overloads is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspFOAAATrnProcessRow() As spFOAAATrnProcessRow
            Return CType(Me.NewRow,spFOAAATrnProcessRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row created by this table is a spFOAAATrnProcessRow, which the casts in
        ''' Item and the events assume.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spFOAAATrnProcessRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spFOAAATrnProcessRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged handlers run first, then the typed event fires only if a handler is
        ''' attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spFOAAATrnProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessRowChanged(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed, after the base Changing handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spFOAAATrnProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessRowChanging(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes on the deleted row cast to the typed class, after the base Deleted handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spFOAAATrnProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessRowDeleted(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete, after the base Deleting handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spFOAAATrnProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent spFOAAATrnProcessRowDeleting(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
