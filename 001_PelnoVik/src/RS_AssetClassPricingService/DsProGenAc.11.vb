' Typed DataSet tables that hold the rows of two stored-procedure result sets: one table's row
' events, row removal and XML schema provider are finished here, and a second table with two
' required string columns is defined in full. Rows are made by NewRow, which the base class routes
' through NewRowFromBuilder to produce the typed row, then added through the Add overloads. Each
' row-event override runs the base handler first and then raises a typed event, but only when a
' handler is attached. Columns are created once by InitClass in the public constructor, and
' InitVars must re-bind the column fields whenever the base class has built the columns itself, as
' after Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CalcACPoolPriceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CalcACPoolPriceRow)
            
            ''' <summary>
            ''' Base handler runs first so the plain DataTable RowChanging event fires before the
            ''' typed one; the typed event hands subscribers the row already cast to
            ''' sp_CalcACPoolPriceRow along with the DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' VB keeps each event's delegate in a hidden field named after the event plus
                ' "Event"; testing it for Nothing skips building the wrapper argument when nobody
                ' is listening.
                If (Not (Me.sp_CalcACPoolPriceRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CalcACPoolPriceRowChanging(Me, New sp_CalcACPoolPriceRowChangeEvent(CType(e.Row,sp_CalcACPoolPriceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted; same pattern as OnRowChanging, base first,
            ''' then the typed event only when a handler exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CalcACPoolPriceRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CalcACPoolPriceRowDeleted(Me, New sp_CalcACPoolPriceRowChangeEvent(CType(e.Row,sp_CalcACPoolPriceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, so handlers still see the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CalcACPoolPriceRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CalcACPoolPriceRowDeleting(Me, New sp_CalcACPoolPriceRowChangeEvent(CType(e.Row,sp_CalcACPoolPriceRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row state
            ''' is left behind for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CalcACPoolPriceRow(ByVal row As sp_CalcACPoolPriceRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns the XML schema type for this table and, as a side effect, makes sure the
            ''' whole DataSet schema is in xs, adding it only when no byte-identical schema for the
            ''' same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is built only to read its Namespace and its serializable schema.
                Dim ds As DsProGenAc = New DsProGenAc()
                ' First particle: any number of XSD elements, checked with Lax processing, so they
                ' are validated only when a matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: exactly one diffgram element, since MinOccurs is 1 and
                ' MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the DataSet namespace and the table type name so a reader
                ' of the schema can tell which typed table it describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CalcACPoolPriceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this namespace is the byte comparison
                ' needed; otherwise the schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized DataSet schema once; each candidate from xs is
                        ' written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resets s2 so a shorter candidate is not compared against leftover
                            ' bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' for equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while bytes agree, stopping at the end or
                                ' at the first mismatch; for two 500-byte streams that differ at
                                ' byte 10, the loop stops with Position at 11, short of 500, so no
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the
                                ' existing schema is reused and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both streams are
                        ' closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte; in
                ' the second case xs ends up with more than one schema for the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAACFundPoolAssignedGroupByPoolIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAACFundPoolAssignedGroupByPoolIDRow)
            
            ''' <summary>
            ''' Bound by InitClass or InitVars; the column is a required string of at most 15
            ''' characters.
            ''' </summary>
            Private columnqPoolID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string column; MaxLength is Integer.MaxValue, so length is in effect
            ''' unchecked.
            ''' </summary>
            Private columnPoolIDName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table before InitClass creates the columns; BeginInit and EndInit bracket
            ''' the column setup so the table finishes initializing only once it is complete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAACFundPoolAssignedGroupByPoolID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table, overriding CaseSensitive, Locale
            ''' and Namespace only where they differ from the owning DataSet so the rest stay
            ''' inherited; table must belong to a DataSet, since its DataSet is read here, and no
            ''' columns are created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString rather than by reference.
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
            ''' The base constructor restores the columns from serialized data, so InitVars is
            ''' needed to point the column fields at them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPoolIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqPoolID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolIDNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolIDName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers; counts every row in Rows, including rows marked deleted but
            ''' not yet accepted.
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
            ''' Typed indexer over Rows; an index outside 0 to Count minus 1 throws from the Rows
            ''' indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAACFundPoolAssignedGroupByPoolIDRow
                Get
                    Return CType(Me.Rows(index),pBoAAAACFundPoolAssignedGroupByPoolIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the OnRow overrides below.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACFundPoolAssignedGroupByPoolIDRowChanging As pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACFundPoolAssignedGroupByPoolIDRowChanged As pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACFundPoolAssignedGroupByPoolIDRowDeleting As pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACFundPoolAssignedGroupByPoolIDRowDeleted As pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewpBoAAAACFundPoolAssignedGroupByPoolIDRow on this table;
            ''' a row that already belongs to a table cannot be added again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAACFundPoolAssignedGroupByPoolIDRow(ByVal row As pBoAAAACFundPoolAssignedGroupByPoolIDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step; the array order must match the column order set
            ''' by InitClass, so ("AB", "Pool A") gives qPoolID "AB" and PoolIDName "Pool A", and a
            ''' qPoolID longer than 15 characters is rejected by MaxLength.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAACFundPoolAssignedGroupByPoolIDRow(ByVal qPoolID As String, ByVal PoolIDName As String) As pBoAAAACFundPoolAssignedGroupByPoolIDRow
                Dim rowpBoAAAACFundPoolAssignedGroupByPoolIDRow As pBoAAAACFundPoolAssignedGroupByPoolIDRow = CType(Me.NewRow,pBoAAAACFundPoolAssignedGroupByPoolIDRow)
                Dim columnValuesArray() As Object = New Object() {qPoolID, PoolIDName}
                rowpBoAAAACFundPoolAssignedGroupByPoolIDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAACFundPoolAssignedGroupByPoolIDRow)
                Return rowpBoAAAACFundPoolAssignedGroupByPoolIDRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema, so InitVars re-binds the column fields to the
            ''' clone's own columns instead of leaving them pointing at this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pBoAAAACFundPoolAssignedGroupByPoolIDDataTable = CType(MyBase.Clone,pBoAAAACFundPoolAssignedGroupByPoolIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBoAAAACFundPoolAssignedGroupByPoolIDDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name; if a column with that name is absent, the matching field
            ''' becomes Nothing and the column properties return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPoolID = MyBase.Columns("qPoolID")
                Me.columnPoolIDName = MyBase.Columns("PoolIDName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added first and their constraints set afterward; both are string
                ' element columns mapped as XML elements.
                Me.columnqPoolID = New Global.System.Data.DataColumn("qPoolID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                Me.columnPoolIDName = New Global.System.Data.DataColumn("PoolIDName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolIDName)
                Me.columnqPoolID.AllowDBNull = false
                Me.columnqPoolID.MaxLength = 15
                Me.columnPoolIDName.AllowDBNull = false
                Me.columnPoolIDName.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Typed wrapper over NewRow; the row is detached until passed to an Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAACFundPoolAssignedGroupByPoolIDRow() As pBoAAAACFundPoolAssignedGroupByPoolIDRow
                Return CType(Me.NewRow,pBoAAAACFundPoolAssignedGroupByPoolIDRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is how every row of this table becomes the typed
            ''' row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoAAAACFundPoolAssignedGroupByPoolIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table creates, matching NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAAACFundPoolAssignedGroupByPoolIDRow)
            End Function
            
            ''' <summary>
            ''' Runs after a change is committed to the row; base handler first, then the typed
            ''' event only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAACFundPoolAssignedGroupByPoolIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACFundPoolAssignedGroupByPoolIDRowChanged(Me, New pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent(CType(e.Row,pBoAAAACFundPoolAssignedGroupByPoolIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied, so subscribers see the proposed action on the
            ''' typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAACFundPoolAssignedGroupByPoolIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACFundPoolAssignedGroupByPoolIDRowChanging(Me, New pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent(CType(e.Row,pBoAAAACFundPoolAssignedGroupByPoolIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted, with the typed row and the action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAACFundPoolAssignedGroupByPoolIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACFundPoolAssignedGroupByPoolIDRowDeleted(Me, New pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent(CType(e.Row,pBoAAAACFundPoolAssignedGroupByPoolIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAACFundPoolAssignedGroupByPoolIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAACFundPoolAssignedGroupByPoolIDRowDeleting(Me, New pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent(CType(e.Row,pBoAAAACFundPoolAssignedGroupByPoolIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes outright rather than marking the row deleted, so the removal is not tracked
            ''' as a pending change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAACFundPoolAssignedGroupByPoolIDRow(ByVal row As pBoAAAACFundPoolAssignedGroupByPoolIDRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
