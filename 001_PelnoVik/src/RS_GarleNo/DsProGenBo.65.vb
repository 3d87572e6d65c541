' Defines part of the DsProGenBo DataSet: two nested typed DataTables, one with four columns
' (qStockCode, BNDSource, PassFlag, Message) and one with two (qCPCode, CPName). Each table keeps
' DataColumn references in fields so callers get typed rows and columns instead of looking them up
' by name. InitClass builds the columns on a new table, and InitVars binds the fields again after
' cloning or deserialization; the table must not be used through its column fields until one of
' the two has run. The base DataTable's row events are passed on as typed events.
' GetTypedTableSchema supplies the XML schema for a table and adds the DataSet's schema to the
' caller's set at most once.
Imports System.ComponentModel
Imports System.Xml


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodPriceCheckDLNDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckDLNRow)
        
        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row of this table as
        ''' sp_EodPriceCheckDLNRow; an index outside 0 to Count-1 makes the Rows indexer throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckDLNRow
            Get
                Return CType(Me.Rows(index),sp_EodPriceCheckDLNRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that the caller has already built, normally one from
        ''' Newsp_EodPriceCheckDLNRow; a row that already belongs to a table cannot be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call, raising the changing and changed events once
        ''' for the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_EodPriceCheckDLNRow(ByVal qStockCode As String, ByVal BNDSource As Integer, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckDLNRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim rowsp_EodPriceCheckDLNRow As sp_EodPriceCheckDLNRow = CType(Me.NewRow,sp_EodPriceCheckDLNRow)
            ' Values are matched to columns by position, in the order InitClass added them: ("X1",
            ' 2, 1, "ok") puts "X1" in qStockCode, 2 in BNDSource, 1 in PassFlag and "ok" in
            ' Message.
            Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
            rowsp_EodPriceCheckDLNRow.ItemArray = columnValuesArray
            ' The row is added only after all four values are set, so it enters the table
            ' complete; qStockCode may not be null because its column disallows DBNull.
            Me.Rows.Add(rowsp_EodPriceCheckDLNRow)
            Return rowsp_EodPriceCheckDLNRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance, so the
        ''' result is this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_EodPriceCheckDLNDataTable = CType(MyBase.Clone,sp_EodPriceCheckDLNDataTable)
            ' The clone's column fields start empty; without this call its typed column accessors
            ' would return Nothing.
            cln.InitVars
            Return cln
         End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
             ' Lets base operations such as Clone create the typed class, not a plain DataTable.
             Return New sp_EodPriceCheckDLNDataTable()
         End Function
        
        ''' <summary>
        ''' Binds the column fields to columns that already exist, as after Clone or
        ''' deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Friend Sub InitVars()
            ' Lookup is by name, so a column missing from the table leaves its field as Nothing.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnBNDSource = MyBase.Columns("BNDSource")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns on a new table; the order of the Add calls fixes the column
        ''' positions that Addsp_EodPriceCheckDLNRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Private Sub InitClass()
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNDSource)
            Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            ' qStockCode is required and holds at most 50 characters; Message holds at most 130.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' BNDSource, PassFlag and Message are read-only, so editing these values on a row that
            ' is already in the table throws.
            Me.columnBNDSource.ReadOnly = true
            Me.columnPassFlag.ReadOnly = true
            Me.columnMessage.ReadOnly = true
            Me.columnMessage.MaxLength = 130
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Public Function Newsp_EodPriceCheckDLNRow() As sp_EodPriceCheckDLNRow
            ' The new row is detached; it becomes part of the table only when passed to
            ' Addsp_EodPriceCheckDLNRow.
            Return CType(Me.NewRow,sp_EodPriceCheckDLNRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
             ' DataTable calls this for each new row, which makes every row of this table typed.
             Return New sp_EodPriceCheckDLNRow(builder)
         End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when creating row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
         Protected Overrides Function GetRowType() As Global.System.Type
             Return GetType(sp_EodPriceCheckDLNRow)
         End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first; the typed event is raised only when it has subscribers, so
            ' no event argument is built otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_EodPriceCheckDLNRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckDLNRowChanged(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so handlers see the row as it was before the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodPriceCheckDLNRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckDLNRowChanging(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed to handlers is already marked Deleted, so reading its current values
            ' throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodPriceCheckDLNRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckDLNRowDeleted(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodPriceCheckDLNRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckDLNRowDeleting(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it at once, so no Deleted row is left for a
        ''' later AcceptChanges or update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The schema type is a sequence of any number of XML Schema elements followed by one
            ' required diffgram element, with fixed namespace and tableTypeName attributes that
            ' name this table.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its full schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded occurrence count.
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
            attribute2.FixedValue = "sp_EodPriceCheckDLNDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Before adding, checks whether the set already holds a schema with the same content
            ' for this target namespace, so repeated calls do not add duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1; each candidate is written to s2,
                    ' whose length is reset so the buffer can be reused.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Bytes are compared only when the two lengths match; a schema of a
                        ' different length is skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until the end or the first byte that
                            ' differs. With length 4 and all bytes equal, s1.Position ends at 4
                            ' and the schema counts as present; if byte 2 differs, Position stops
                            ' at 3 and the loop moves to the next schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' The existing copy is kept and the schema is not added again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matches byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        
        ''' <summary>
        ''' Column references bound by InitVars; they stay Nothing until the table's columns are set
        ''' up.
        ''' </summary>
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnCPName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket column setup so the table is not used while only part
            ' of it is built.
            Me.TableName = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, but no columns or rows; the source table
        ''' must belong to a DataSet because its settings are compared with the DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value, so otherwise this table keeps inheriting the value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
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
            ' The base constructor restores columns and rows from the serialized data; InitVars
            ' then binds the fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPName
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count; Browsable(false) hides it from design-time property lists.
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
        ''' The cast always succeeds because the rows are created as the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            Get
                Return CType(Me.Rows(index),LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events with the same meaning as the base RowChanging and RowChanged events,
        ''' carrying the typed row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
