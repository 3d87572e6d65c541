' Defines strongly typed tables nested in the dsCALSAVOSystem DataSet: one with a single short
' string column qInvType, and one roll-pending list looked up by roll index, fund code and stock
' code. Each table sets up its columns and then offers typed add, find and remove helpers over the
' untyped Rows collection, so callers work with typed rows instead of casting. Row change and
' delete notifications from the base DataTable are re-raised as typed events, but only when a
' handler is attached. Clone and the serialization constructor rebind the column fields through
' InitVars, because in those paths the columns already exist and InitClass does not run.
' GetTypedTableSchema gives XML serialization a schema type for the table and adds the dataset's
' schema to the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetTranInvTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetTranInvTypeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handling has run, carrying the row cast to
            ''' spGetTranInvTypeRow together with the DataRowAction that caused the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowChanged As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleting As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base has marked the row deleted; reading current
            ''' values of that row then throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTranInvTypeRowDeleted As spGetTranInvTypeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from NewspGetTranInvTypeRow; Rows.Add throws ArgumentException
            ''' if the row already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetTranInvTypeRow(ByVal qInvType As String) As spGetTranInvTypeRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds;
                ' the row starts detached with column defaults.
                Dim rowspGetTranInvTypeRow As spGetTranInvTypeRow = CType(Me.NewRow,spGetTranInvTypeRow)
                ' ItemArray assigns by column ordinal, so the array order must match the column
                ' order set up in InitClass.
                Dim columnValuesArray() As Object = New Object() {qInvType}
                rowspGetTranInvTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetTranInvTypeRow)
                Return rowspGetTranInvTypeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a fresh instance made by CreateInstance, but
                ' the typed column field of that copy is not yet bound.
                Dim cln As spGetTranInvTypeDataTable = CType(MyBase.Clone,spGetTranInvTypeDataTable)
                ' Rebinds the column field by name from the copied Columns collection; without it
                ' the typed accessors on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable.Clone and Copy call this to create the new table, so returning this
                ' class keeps copies strongly typed.
                Return New spGetTranInvTypeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name, so it works for tables whose columns were copied or
                ' deserialized rather than built by InitClass; an absent name leaves the field
                ' Nothing.
                Me.columnqInvType = MyBase.Columns("qInvType")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Element mapping writes the value as a child element, not an attribute, when the
                ' table is saved as XML.
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' Editing qInvType on a row after it has a value raises ReadOnlyException, so the
                ' value is effectively set once when the row is filled.
                Me.columnqInvType.ReadOnly = true
                ' Setting a string longer than 10 characters into this column throws
                ' ArgumentException.
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetTranInvTypeRow() As spGetTranInvTypeRow
                ' Returns a detached row; it is not part of the table until passed to
                ' AddspGetTranInvTypeRow.
                Return CType(Me.NewRow,spGetTranInvTypeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this, which is what makes every row in this table an
                ' spGetTranInvTypeRow and keeps the casts in the event methods valid.
                Return New spGetTranInvTypeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base which row class this table creates, used when it sizes row
                ' arrays.
                Return GetType(spGetTranInvTypeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first so the row is fully in its new state before typed
                ' handlers see it.
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate skips building the event arguments when nobody has
                ' subscribed.
                If (Not (Me.spGetTranInvTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanged(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed; an exception thrown by a typed handler
                ' propagates out of the edit that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetTranInvTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowChanging(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetTranInvTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleted(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetTranInvTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetTranInvTypeRowDeleting(Me, New spGetTranInvTypeRowChangeEvent(CType(e.Row,spGetTranInvTypeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetTranInvTypeRow(ByVal row As spGetTranInvTypeRow)
                ' Rows.Remove deletes the row and accepts that change at once, so it leaves no
                ' Deleted row behind for a later update; use row.Delete when the deletion must be
                ' saved.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table to XmlSerializer and schema
                ' consumers.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                ' First particle: any number of elements from the XML Schema namespace, processed
                ' laxly, to carry the inline schema.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one element from the diffgram namespace, which holds
                ' the row data and its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes tie the type to the dataset's namespace and to this table class
                ' name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetTranInvTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to the caller's set only if no byte-identical schema
                ' with the same target namespace is already present.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both candidate schemas are written to memory streams so they can be compared
                    ' as bytes.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Empties s2 so that each candidate schema is written into a clean
                            ' buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until a byte differs or s1 ends;
                                ' with two 500-byte schemas that differ at byte 120, the loop
                                ' stops with Position 121, so that schema is not a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the set
                                ' already holds this schema and is returned unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexRollPendingListRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name before InitClass so the columns are created under it.
                MyBase.New
                Me.TableName = "LorvoVexRollPendingList"
                ' BeginInit and EndInit bracket the column setup so the table applies it as one
                ' initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Overrides CaseSensitive, Locale and Namespace only where the source table
                ' differs from its own DataSet, so otherwise this table inherits them from its
                ' parent dataset; table.DataSet must not be Nothing here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name through ToString instead of by CultureInfo
                ' reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Columns and rows are restored from the serialized data, so only the column
                ' fields need rebinding.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the field bound by InitClass or InitVars, and is
            ''' Nothing until one of those has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRollIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRollIndex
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RollStartDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRollStartDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastTriggerFromColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastTriggerFrom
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
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids; it equals Rows.Count,
            ''' which still includes rows marked Deleted but not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexRollPendingListRow
                Get
                    ' The index is zero-based; a value outside 0 to Count - 1 makes the Rows
                    ' indexer throw IndexOutOfRangeException.
                    Return CType(Me.Rows(index),LorvoVexRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, with the typed row and its DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanging As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowChanged As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleting As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexRollPendingListRowDeleted As LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexRollPendingListRow(ByVal row As LorvoVexRollPendingListRow)
                ' Adds a row from NewRow that the caller has already filled; Rows.Add enforces the
                ' table's constraints when it is added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexRollPendingListRow(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal RollStartDate As Date, ByVal LastTriggerFrom As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexRollPendingListRow
                ' The detached row is filled through ItemArray in column order: roll index, fund
                ' code, stock code, roll start date, last trigger source, key-in date, key-in
                ' user.
                Dim rowLorvoVexRollPendingListRow As LorvoVexRollPendingListRow = CType(Me.NewRow,LorvoVexRollPendingListRow)
                Dim columnValuesArray() As Object = New Object() {qRollIndex, qFundCode, qStockCode, RollStartDate, LastTriggerFrom, KeyInDate, KeyInBy}
                rowLorvoVexRollPendingListRow.ItemArray = columnValuesArray
                ' Rows.Add checks the table's constraints, so a row that repeats an existing key
                ' throws ConstraintException and is not added.
                Me.Rows.Add(rowLorvoVexRollPendingListRow)
                Return rowLorvoVexRollPendingListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRollIndexqFundCodeqStockCode(ByVal qRollIndex As Integer, ByVal qFundCode As String, ByVal qStockCode As String) As LorvoVexRollPendingListRow
                ' Rows.Find matches against the table's primary key, so the values must follow key
                ' column order; it returns Nothing when no row matches and throws
                ' MissingPrimaryKeyException if no key is defined.
                Return CType(Me.Rows.Find(New Object() {qRollIndex, qFundCode, qStockCode}),LorvoVexRollPendingListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The clone comes from CreateInstance with copied columns, so InitVars must rebind
                ' the typed column fields before it is returned.
                Dim cln As LorvoVexRollPendingListDataTable = CType(MyBase.Clone,LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning this class from CreateInstance makes Clone and Copy produce
                ' LorvoVexRollPendingListDataTable instances, which the cast in Clone relies on.
                Return New LorvoVexRollPendingListDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
