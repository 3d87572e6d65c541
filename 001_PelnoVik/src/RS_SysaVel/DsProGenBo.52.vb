' Holds part of a typed DataSet with two strongly typed tables. The first table has a required
' code column of up to 20 characters and an optional name column of up to 150 characters. It
' offers typed ways to add, create and remove rows, and re-raises the base table's row events with
' typed rows. Its shared schema method builds the XML schema type used when a table is serialized,
' and adds the dataset's schema to the caller's set unless a matching one is already there. The
' second table defines no columns; its constructors, Clone and InitVars follow the same pattern,
' so only the table name and settings carry data.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)

        ''' <summary>
        ''' Raised from OnRowDeleting with the typed row and action, before the row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted with the typed row and action, after the row has been deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Rows.Add throws if the row already belongs to this or another table, or if qCPCode
            ' is null, because InitClass disallows nulls in that column.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal qCPCode As String, ByVal CPName As String) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row always
            ' holds for rows made by this table.
            Dim rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow = CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Values are matched to columns by position, so they must follow the column order set
            ' in InitClass: ("A1", "Name") puts "A1" in qCPCode and "Name" in CPName.
            Dim columnValuesArray() As Object = New Object() {qCPCode, CPName}
            ' Values are set before the row joins the table, so the null and length rules are
            ' checked when Rows.Add runs.
            rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            Return rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone makes the new table through CreateInstance, which is why this cast
            ' succeeds; InitVars then binds the column fields to the clone's own columns by name.
            Dim cln As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable = CType(MyBase.Clone,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns the typed table, so that base operations that build a copy produce this
            ' class rather than a plain DataTable.
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, and the collection's string indexer returns Nothing
            ' for an absent name, so a renamed column would leave its field unset.
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which is the order ItemArray and the value-based
            ' Add overload rely on.
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            ' Only qCPCode rejects nulls; CPName may be left as DBNull.
            Me.columnqCPCode.AllowDBNull = false
            ' MaxLength applies to string values, so a code of 21 characters or a name of 151
            ' characters is refused when set.
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.MaxLength = 150
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            ' The row is detached: it takes the table's schema but is not in Rows until it is
            ' passed to AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.
            Return CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this hook, so every row this table creates is the typed row class.
            Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, so the rows it handles are of the
            ' typed class.
            Return GetType(LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while no handler is attached, so the typed
            ' event arguments are only created when someone listens.
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base notification first, then the typed Changing event
            ' if it has handlers.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification first, then the typed Deleted event only when a handler is
            ' attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification first, then the typed Deleting event while the row still holds its
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            ' Rows.Remove takes the row out of the table at once rather than marking it Deleted,
            ' so no pending delete is left for a later update.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type made of a sequence of two wildcard elements plus two fixed
            ' attributes that name the dataset namespace and this table's class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace:
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue stand for optional and unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value comes from a fresh dataset instance, so it matches the dataset's own
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's schema is compared against, or added to, the caller's schema set
            ' below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for the same target namespace is a byte
            ' comparison needed; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and each candidate in the set is
                    ' written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so leftover bytes from a longer
                        ' earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, so candidates of a different size are
                        ' skipped without reading bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the work is in the condition: each
                            ' pass reads one byte from both streams. For 5-byte streams that first
                            ' differ at the third byte, the scan stops with s1.Position at 3,
                            ' which is not 5, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding the schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, including when the namespace was absent
            ' from the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UpdateStockCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so the table is named before any columns would be
            ' added.
            Me.TableName = "sp_UpdateStockCode"
            ' BeginInit and EndInit bracket InitClass, so its setup is applied as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies settings but not columns or rows from an existing table; table.DataSet is
            ' dereferenced, so the source table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet, so otherwise the values that follow the dataset's are kept.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so "en-US" against "fr-FR" copies the table's locale,
            ' while two equal names leave it as is.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data, and InitVars then
            ' rebinds column fields to it.
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that stay in the
                ' collection until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateStockCodeRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),sp_UpdateStockCodeRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed change and delete events carry an sp_UpdateStockCodeRow and the row action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanging As sp_UpdateStockCodeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowChanged As sp_UpdateStockCodeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleting As sp_UpdateStockCodeRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateStockCodeRowDeleted As sp_UpdateStockCodeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
            ' Rows.Add throws if the row already belongs to this or another table.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            Dim rowsp_UpdateStockCodeRow As sp_UpdateStockCodeRow = CType(Me.NewRow,sp_UpdateStockCodeRow)
            ' The value array is empty because this table has no columns, so the new row carries
            ' no data.
            Dim columnValuesArray() As Object = New Object() {}
            rowsp_UpdateStockCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UpdateStockCodeRow)
            Return rowsp_UpdateStockCodeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance returns this class; InitVars is called to keep
            ' the same pattern as the other table.
            Dim cln As sp_UpdateStockCodeDataTable = CType(MyBase.Clone,sp_UpdateStockCodeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns the typed table, so base copy operations yield this class.
            Return New sp_UpdateStockCodeDataTable()
        End Function

        ''' <summary>
        ''' Empty because the table has no column fields to rebind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Empty because the table defines no columns, so rows from it hold no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
            ' The row is detached until passed to Addsp_UpdateStockCodeRow.
            Return CType(Me.NewRow,sp_UpdateStockCodeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this hook, so rows from this table are the typed row class.
            Return New sp_UpdateStockCodeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds.
            Return GetType(sp_UpdateStockCodeRow)
        End Function

    End Class

End Class
End Namespace
