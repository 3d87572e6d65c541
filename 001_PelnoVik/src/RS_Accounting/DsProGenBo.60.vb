' Defines two strongly typed tables nested in the DsProGenBo DataSet: one holds rows of a
' two-character qTrnCode, a description and a count, and the other exposes column accessors for
' client code, branch, fund id and dividend instruction. Each table keeps its DataColumn objects
' in fields, wraps the base row events with typed events, and describes itself to XML
' serialization through a shared schema method. The default constructor must run InitClass between
' BeginInit and EndInit to create the columns. The copy constructor, the deserialization
' constructor and Clone rely on InitVars to find existing columns by name, so the names used in
' InitClass and InitVars must stay identical.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexPositionTrnCountTranByVoucherIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnCountTranByVoucherIDRow)
        
        ''' <summary>
        ''' Cached column objects, set either by InitClass when the columns are created or by
        ''' InitVars when they are looked up by name; the accessor properties return these fields
        ''' directly, so they are Nothing until one of those methods has run.
        ''' </summary>
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnTranDesc As Global.System.Data.DataColumn
        
        Private columnTranCount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named pLorvoVexPositionTrnCountTranByVoucherID; BeginInit and
        ''' EndInit bracket InitClass so adding the columns and setting their constraints is treated
        ''' as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnCountTranByVoucherID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes naming and settings from an existing untyped table but copies no columns or rows.
        ''' CaseSensitive, Locale and Namespace are only set when they differ from the owning
        ''' DataSet, so matching values keep following the DataSet; for example, two locales that
        ''' both print as the same culture name leave Locale untouched. table.DataSet is
        ''' dereferenced, so the source table must belong to a DataSet.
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
        ''' The base constructor restores the columns and rows from the serialized stream; InitVars
        ''' must follow so the cached column fields point at those restored columns instead of
        ''' staying Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranCount
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including rows marked deleted but not yet accepted; hidden
        ''' from designer property grids.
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
        ''' Casts the row at the given position to the typed row class; the cast holds because
        ''' NewRowFromBuilder creates every row as that class, and an index outside 0 to Count minus
        ''' 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionTrnCountTranByVoucherIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised by the On* overrides below after the base DataTable events have
        ''' fired, carrying the row already cast to the typed row class together with the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanging As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowChanged As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row that was created by this table, normally through
        ''' NewpLorvoVexPositionTrnCountTranByVoucherIDRow; a row that already belongs to a table
        ''' cannot be added again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row by position, so the array order qTrnCode, TranDesc, TranCount must match
        ''' the column order set in InitClass. For example, values "AB", "Opening", 3 put "AB" in
        ''' qTrnCode; a qTrnCode longer than two characters or Nothing breaks the column rules and
        ''' is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal qTrnCode As String, ByVal TranDesc As String, ByVal TranCount As Integer) As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Dim rowpLorvoVexPositionTrnCountTranByVoucherIDRow As pLorvoVexPositionTrnCountTranByVoucherIDRow = CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
            Dim columnValuesArray() As Object = New Object() {qTrnCode, TranDesc, TranCount}
            rowpLorvoVexPositionTrnCountTranByVoucherIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionTrnCountTranByVoucherIDRow)
            Return rowpLorvoVexPositionTrnCountTranByVoucherIDRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data, creating the new table through
        ''' CreateInstance; InitVars then rebinds the clone's column fields, which would otherwise
        ''' stay Nothing on the new instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pLorvoVexPositionTrnCountTranByVoucherIDDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh instance, such as during Clone, so
        ''' the copy is this typed table rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexPositionTrnCountTranByVoucherIDDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up the three columns by name on an existing table; a name that is not present
        ''' leaves its field Nothing without throwing, so a renamed column shows up later as a null
        ''' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnTranDesc = MyBase.Columns("TranDesc")
            Me.columnTranCount = MyBase.Columns("TranCount")
        End Sub
        
        ''' <summary>
        ''' Creates the three columns in a fixed order that
        ''' AddpLorvoVexPositionTrnCountTranByVoucherIDRow depends on, then applies their
        ''' constraints after they are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnTranDesc = New Global.System.Data.DataColumn("TranDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranDesc)
            Me.columnTranCount = New Global.System.Data.DataColumn("TranCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCount)
            ' qTrnCode is required and limited to two characters; TranDesc may be null but is
            ' capped at thirty characters.
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnTranDesc.MaxLength = 30
            ' TranCount cannot be changed once a row is in the table, so its value has to come in
            ' through loading or the initial ItemArray.
            Me.columnTranCount.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not part of Rows until passed to
        ''' AddpLorvoVexPositionTrnCountTranByVoucherIDRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnCountTranByVoucherIDRow() As pLorvoVexPositionTrnCountTranByVoucherIDRow
            Return CType(Me.NewRow,pLorvoVexPositionTrnCountTranByVoucherIDRow)
        End Function
        
        ''' <summary>
        ''' Used by the base class for every row it creates, so together with GetRowType it keeps
        ''' all rows of the typed class that Item and the event handlers cast to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pLorvoVexPositionTrnCountTranByVoucherIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexPositionTrnCountTranByVoucherIDRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first, so plain RowChanged subscribers see the change before typed
        ''' ones; the null check on the event field skips building the typed arguments when nobody
        ''' is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanged(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed; an exception thrown by a typed handler here
        ''' propagates out of the change that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowChanging(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted, following the same base-first then typed order as
        ''' the change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleted(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, which gives typed subscribers a chance to inspect the row while
        ''' its current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnCountTranByVoucherIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnCountTranByVoucherIDRowDeleting(Me, New pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnCountTranByVoucherIDRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection at once, unlike DataRow.Delete, which only marks it
        ''' so the deletion can be sent to a data source later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnCountTranByVoucherIDRow(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. The type
        ''' allows any number of elements from the XML Schema namespace followed by at least one
        ''' diffgram element, and its fixed attributes record the DataSet namespace and this table's
        ''' type name. It also makes sure the DataSet schema is registered in the given schema set
        ''' exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its namespace and serializable
            ' schema.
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
            attribute2.FixedValue = "pLorvoVexPositionTrnCountTranByVoucherIDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set already has schemas under the same target namespace, each one is written
            ' out and compared with this DataSet's schema so that an identical copy is not added
            ' twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                        ' A length mismatch rules out equality without reading any bytes; for
                        ' example, 1200 and 1198 bytes moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first byte that
                            ' differs or at the end of s1; the loop body is empty because the
                            ' comparison happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is kept and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return on a match, so both memory
                    ' streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        ''' <summary>
        ''' Builds an empty table named sp_SELDALIXGenerateTrnClientAvailableHolding, using the same
        ''' BeginInit, InitClass, EndInit sequence as the first table so its columns are created as
        ''' one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_SELDALIXGenerateTrnClientAvailableHolding"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Applies the same copy rules as the first table: only the settings that differ from the
        ''' owning DataSet are taken, and table.DataSet must not be Nothing.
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
        ''' After the base constructor restores the serialized table, InitVars rebinds the cached
        ''' column fields so the accessors below return the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object rather than searching Columns by name; the value stays
        ''' Nothing until the columns have been created or looked up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        ''' <summary>
        ''' Gives direct access to the branch column; the same caching rule applies, so a table that
        ''' has not been initialized returns Nothing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        ''' <summary>
        ''' Gives direct access to the fund_id column, read from the field that is set during
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        ''' <summary>
        ''' Gives direct access to the dividend_instruction column, following the same caching rule
        ''' as the other accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dividend_instructionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndividend_instruction
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
