' Defines part of the typed DataSet DsProGenBo: the end of the
' pLorvoVexSettlementMasterDetailSelectDataTable class and the full
' pLorvoVexPositionTrnLookUpDataTable class. The second table builds six fixed columns in
' InitClass and makes qEventTrxID its primary key. InitVars rebinds the cached column fields after
' cloning or deserialization. Typed add, find and remove methods work through the base Rows
' collection. The base row-event overrides re-raise each notification as a typed event.
' GetTypedTableSchema describes a table for XML serialization and adds the dataset schema to the
' caller's schema set only if an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanging event fires before typed
                ' subscribers. The cast of e.Row assumes every row in this table is a
                ' pLorvoVexSettlementMasterDetailSelectRow.
                MyBase.OnRowChanging(e)
                ' pLorvoVexSettlementMasterDetailSelectRowChangingEvent is the delegate field VB
                ' creates behind the event. Testing it for Nothing skips building the typed event
                ' args when no handler is attached.
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanging(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    ' RowDeleted fires after the row is marked Deleted, so handlers can no longer
                    ' read its current values and must ask for DataRowVersion.Original instead.
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleted(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    ' RowDeleting fires before the row state changes, so handlers here can still
                    ' read the row's current values.
                    RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleting(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
                ' Rows.Remove behaves like Delete followed by AcceptChanges for that row. The row
                ' leaves the table entirely and is not kept as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the XmlSchemaProvider method for a typed table. It returns a complex type
            ''' with two parts: a sequence of lax wildcard elements (any number of XML Schema
            ''' elements, then one diffgram element), and fixed attributes naming the dataset
            ''' namespace and the table type. As a side effect, it registers the dataset's own
            ''' schema in xs unless an identical schema is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance is created only to read its Namespace and
                ' produce its serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue is how XmlSchemaAny expresses
                ' maxOccurs="unbounded", so the schema-namespace wildcard may repeat from zero to
                ' any number of times.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader match the serialized table to this
                ' dataset's namespace and to the table class named on the next attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexSettlementMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Duplicate checking only runs when the set already holds schemas for the same
                ' target namespace. Otherwise execution falls through and the schema is added
                ' directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate in the set
                        ' is then written into s2, which is truncated with SetLength(0) on every
                        ' pass so the buffer can be reused.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter before the byte-by-byte
                            ' comparison. For example, if s1 and s2 both hold 4096 bytes and the
                            ' 100th pair differs, the loop stops with s1.Position at 100. That is
                            ' not 4096, so the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams in step. The loop ends when s1 is
                                ' exhausted or a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is then
                                ' returned without adding dsSchema, which keeps the set from
                                ' holding two copies of the same schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' Return on a match, normal completion, or an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the same namespace exists, or when none of them
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTrnLookUpDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
            
            ''' <summary>
            ''' The column fields cache DataColumn objects so the typed accessors avoid name
            ''' lookups. InitClass sets them on fresh construction, and InitVars sets them after
            ''' cloning or deserialization.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass runs. BeginInit and EndInit bracket the column
                ' and constraint setup so the table treats it as one initialization.
                MyBase.New
                Me.TableName = "pLorvoVexPositionTrnLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values. Otherwise the new table keeps inheriting them from
                ' whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, which is the culture name.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Deserialization path: the base constructor restores the columns from info, then
                ' InitVars rebinds the cached fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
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
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows in the Deleted state until their changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnLookUpRow
                Get
                    ' The index is a position in Rows. Values outside 0 to Count - 1 throw from
                    ' the underlying collection.
                    Return CType(Me.Rows(index),pLorvoVexPositionTrnLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the OnRowChanged, OnRowChanging, OnRowDeleting
            ''' and OnRowDeleted overrides further down.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowChanging As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowChanged As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowDeleting As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTrnLookUpRowDeleted As pLorvoVexPositionTrnLookUpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
                ' Adding validates the row against the table's constraints. A duplicate
                ' qEventTrxID or a DBNull in any column throws, and the row is not stored.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionTrnLookUpRow(ByVal qEventTrxID As String, ByVal AccDate As Date, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal TradeDate As Date, ByVal MaturityDate As Date) As pLorvoVexPositionTrnLookUpRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds.
                Dim rowpLorvoVexPositionTrnLookUpRow As pLorvoVexPositionTrnLookUpRow = CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
                ' The array order must match the column order, because ItemArray assigns values by
                ' position. A qEventTrxID longer than 19 characters or a qFundCode longer than 15
                ' is rejected during the ItemArray assignment.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, AccDate, qFundCode, UnitFaceValue, TradeDate, MaturityDate}
                rowpLorvoVexPositionTrnLookUpRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the primary key. Calling this twice with the same qEventTrxID
                ' throws a ConstraintException on the second call.
                Me.Rows.Add(rowpLorvoVexPositionTrnLookUpRow)
                Return rowpLorvoVexPositionTrnLookUpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnLookUpRow
                ' Rows.Find works only because InitClass marks qEventTrxID as the primary key. It
                ' returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema but not the data. InitVars is then needed so the
                ' typed accessors on the copy point at the copy's own columns.
                Dim cln As pLorvoVexPositionTrnLookUpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls CreateInstance when it clones or copies the table, so the
                ' copy is of this typed class rather than a plain DataTable.
                Return New pLorvoVexPositionTrnLookUpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The columns are looked up by name. If a column is absent, its field becomes
                ' Nothing instead of causing an exception.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positions used by ItemArray
                ' in AddpLorvoVexPositionTrnLookUpRow.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' Passing true makes this unique constraint the table's primary key, which is what
                ' FindByqEventTrxID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength 19 caps qEventTrxID values. AddpLorvoVexPositionTrnLookUpRow and
                ' direct assignments both hit this limit.
                Me.columnqEventTrxID.MaxLength = 19
                ' All six columns disallow DBNull, so every value must be supplied before a row
                ' can be added.
                Me.columnAccDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode is limited to 15 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionTrnLookUpRow() As pLorvoVexPositionTrnLookUpRow
                ' Returns a detached row with this table's schema. It becomes part of the table
                ' only when passed to AddpLorvoVexPositionTrnLookUpRow.
                Return CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base class calls this for every row it creates, including rows loaded or
                ' merged in. This is what makes the casts to pLorvoVexPositionTrnLookUpRow in this
                ' class hold.
                Return New pLorvoVexPositionTrnLookUpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row class this table produces.
                Return GetType(pLorvoVexPositionTrnLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' RowChanged fires after the change has been applied. e.Action reports whether the
                ' row was added, changed, committed or rolled back.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionTrnLookUpRowChanged(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowChangingEvent) Is Nothing) Then
                    ' RowChanging fires before the proposed values are stored, so handlers still
                    ' see the row's earlier state.
                    RaiseEvent pLorvoVexPositionTrnLookUpRowChanging(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletedEvent) Is Nothing) Then
                    ' At this point the row is marked Deleted, and reading its current values
                    ' throws. Only its original version can be read.
                    RaiseEvent pLorvoVexPositionTrnLookUpRowDeleted(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletingEvent) Is Nothing) Then
                    ' Raised before the row is marked deleted, while its current values are still
                    ' readable.
                    RaiseEvent pLorvoVexPositionTrnLookUpRowDeleting(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
                ' Removes the row from the collection outright, with the same behavior as the
                ' Remove method on the other table above.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
