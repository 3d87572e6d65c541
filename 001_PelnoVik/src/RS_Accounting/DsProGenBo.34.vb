' Defines typed table classes nested in the DsProGenBo DataSet: one table holds rows with a
' required string column qCPCode and an optional string column CPName, and
' sp_UpdateStockCodeDataTable declares no columns at all. Rows are created through NewRow, which
' the base DataTable sends back to NewRowFromBuilder, so every row in these tables is the matching
' typed row class. Row changes go first to the base DataTable handlers and then to typed events
' that hand listeners the typed row. GetTypedTableSchema gives XML serialization a schema for the
' first table and registers the DataSet's schema in the caller's schema set once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is removed, with the row already cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has finished the delete, with the same
            ''' typed wrapper as the other row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built, typically one from
            ''' NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, because Rows.Add accepts only a
            ''' row that was created for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns it so the caller can keep
            ''' editing it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal qCPCode As String, ByVal CPName As String) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                Dim rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow = CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                ' The array order has to match the column order set up in InitClass, so qCPCode
                ' goes first and CPName second. For example, ("A1", "Name") stores "A1" in
                ' qCPCode. If a column is ever added or reordered, this array must change with it.
                Dim columnValuesArray() As Object = New Object() {qCPCode, CPName}
                rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow.ItemArray = columnValuesArray
                ' The row joins the table only here, so any column constraints are checked at this
                ' point. A Nothing qCPCode is rejected because that column disallows nulls, but a
                ' Nothing CPName is accepted.
                Me.Rows.Add(rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Return rowLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance made by CreateInstance.
                ' The typed column fields on that copy still have to be pointed at its own
                ' columns.
                Dim cln As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable = CType(MyBase.Clone,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
                ' Without this call, the clone's column fields would not refer to the clone's
                ' columns, and typed access through them would fail.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable calls this when it needs an empty table of the same type, for example
                ' during Clone, so that copies stay typed.
                Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' If a column with this name is missing, the lookup yields Nothing, and typed
                ' access through this field then fails.
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnCPName = MyBase.Columns("CPName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The string type and the Element mapping mean that, in DataSet XML, the value is
                ' written as a child element named qCPCode and not as an attribute.
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                ' Because of this constraint, every row needs a qCPCode value, and a row with
                ' DBNull in it cannot be added.
                Me.columnqCPCode.AllowDBNull = false
                ' A longer string is rejected when it is assigned to the column. For example, a
                ' 21-character qCPCode fails, while a 20-character one is stored as given.
                Me.columnqCPCode.MaxLength = 20
                ' CPName can be up to 150 characters. Unlike qCPCode it also accepts DBNull.
                Me.columnCPName.MaxLength = 150
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                ' The cast succeeds because NewRow builds the row through NewRowFromBuilder.
                Return CType(Me.NewRow,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the backing field that Visual Basic creates for the event. When no
                ' handler is attached, no wrapper object is allocated.
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangedEvent) Is Nothing) Then
                    ' Wraps the base event data in the typed event argument, carrying both the
                    ' row, cast to the typed class, and the action, such as Add or Change.
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleted(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowDeleting(Me, New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent(CType(e.Row,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts any number of elements, zero or more, from the XML
                ' Schema namespace, which allows an inline schema to come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs at least one element from the diffgram namespace,
                ' which is where the row data itself appears. Because processing is lax, elements
                ' are validated only when a matching declaration is found.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader check which DataSet namespace and which
                ' table type the XML was written for.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before the schema is added, any schema already registered under the same target
                ' namespace is compared with it, so that repeated calls do not register a second
                ' copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is written only once. Each existing candidate is then
                        ' written into s2, which is emptied before each candidate so that leftover
                        ' bytes from an earlier one are not compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate of a different length is skipped without reading any
                            ' bytes. For example, if s1 holds 500 bytes and s2 holds 480, the
                            ' comparison moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream at a time. Because ReadByte
                                ' moves the position forward before the bytes are compared, a
                                ' mismatch at byte index 120 leaves s1 at position 121, and the
                                ' check below then fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop reached the end of s1, the candidate is treated as
                                ' the same schema. The complex type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether a match returned early or
                        ' the loop finished.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schemas exist for the namespace or none matched, so the
                ' DataSet's schema is added before the type is returned.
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
                Me.TableName = "sp_UpdateStockCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Sets case sensitivity explicitly only when the source table differs from its
                ' DataSet, so that otherwise the value can follow the DataSet this table later
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two different culture objects with the
                ' same name count as equal and nothing is copied.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows that are in the Deleted
                    ' state.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateStockCodeRow
                Get
                    ' Returns the row at the given index, counting from zero. Rows(index) throws
                    ' for an index outside 0 to Count - 1, and the cast succeeds because
                    ' NewRowFromBuilder creates only this row type.
                    Return CType(Me.Rows(index),sp_UpdateStockCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed change and delete events for this table are raised only by the row-change
            ''' handlers that the base DataTable class provides, so they are raised only if those
            ''' handlers are overridden elsewhere in the class.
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
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
                Dim rowsp_UpdateStockCodeRow As sp_UpdateStockCodeRow = CType(Me.NewRow,sp_UpdateStockCodeRow)
                ' The table has no columns, so the value array is empty and the new row carries no
                ' data.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_UpdateStockCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UpdateStockCodeRow)
                Return rowsp_UpdateStockCodeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Follows the same Clone pattern as the other table. InitVars is called even
                ' though it binds no fields here, so that any column fields added later get
                ' rebound on the copy.
                Dim cln As sp_UpdateStockCodeDataTable = CType(MyBase.Clone,sp_UpdateStockCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UpdateStockCodeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UpdateStockCodeRow() As sp_UpdateStockCodeRow
                Return CType(Me.NewRow,sp_UpdateStockCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_UpdateStockCodeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UpdateStockCodeRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
