' Defines typed ADO.NET tables nested in the DsProUTFFo DataSet:
' sp_UTFGetInterSwitchEditingDataTable holds fund, stock, Switch amount and qUTFTrnID rows, and
' sp_UTFGetInterSwitchViewDataTable holds a wider set of fund, stock, price, counterparty and
' settlement columns. Each table builds its DataColumn objects in InitClass during construction
' and caches them in fields that InitVars re-reads by name whenever the columns come from
' somewhere else, such as Clone or deserialization. Rows are created through the base NewRow,
' which calls NewRowFromBuilder, so every row is the typed row class and the casts elsewhere hold.
' Base row events are forwarded as typed events after base handling, and GetTypedTableSchema
' publishes an XML schema type while adding the DataSet's schema to the caller's schema set only
' when no matching copy is found.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UTFGetInterSwitchEditingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetInterSwitchEditingRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has handled the deletion, so
            ''' handlers receive the typed row together with the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetInterSwitchEditingRowDeleted As sp_UTFGetInterSwitchEditingRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example through
            ''' Newsp_UTFGetInterSwitchEditingRow; DataRowCollection.Add throws for a row that
            ''' belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetInterSwitchEditingRow(ByVal row As sp_UTFGetInterSwitchEditingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The array order must match the column order that InitClass creates: qFundCode,
            ''' FundName, qStockCode, StockName, Switch, qUTFTrnID. MaxLength is checked when values
            ''' are assigned, so a 16-character qFundCode fails against its limit of 15. The row
            ''' joins the table, and fires the Changing and Changed events, only after all six
            ''' values have been set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetInterSwitchEditingRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal StockName As String, ByVal Switch As Decimal, ByVal qUTFTrnID As String) As sp_UTFGetInterSwitchEditingRow
                Dim rowsp_UTFGetInterSwitchEditingRow As sp_UTFGetInterSwitchEditingRow = CType(Me.NewRow,sp_UTFGetInterSwitchEditingRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qStockCode, StockName, Switch, qUTFTrnID}
                rowsp_UTFGetInterSwitchEditingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_UTFGetInterSwitchEditingRow)
                Return rowsp_UTFGetInterSwitchEditingRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema into it.
            ''' InitVars then re-reads the column fields from the copy's own Columns by name, so the
            ''' typed accessors refer to columns that belong to the copy and not to stale objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_UTFGetInterSwitchEditingDataTable = CType(MyBase.Clone,sp_UTFGetInterSwitchEditingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new empty table of the same kind, so
            ''' clones and copies stay sp_UTFGetInterSwitchEditingDataTable instead of plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UTFGetInterSwitchEditingDataTable()
            End Function
            
            ''' <summary>
            ''' Lookups are by name, so these names must match the ones used in InitClass exactly. A
            ''' name that is not found leaves its field set to Nothing, and any later use of that
            ''' column accessor then fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnSwitch = MyBase.Columns("Switch")
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            End Sub
            
            ''' <summary>
            ''' Adds the columns in a fixed order, which sets the ItemArray positions used by the
            ''' value-based Add overload, then applies constraints. qFundCode, FundName, qStockCode
            ''' and qUTFTrnID reject DBNull, StockName allows it, and string lengths are capped at
            ''' 15, 350, 50, 200 and 19 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSwitch = New Global.System.Data.DataColumn("Switch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitch)
                Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.MaxLength = 200
                ' With ReadOnly set, assigning a new Switch value to a row that is already in the
                ' table raises ReadOnlyException, so the amount is set when the row is first
                ' filled.
                Me.columnSwitch.ReadOnly = true
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.MaxLength = 19
            End Sub
            
            ''' <summary>
            ''' The returned row is detached: it is not counted in Rows and raises no table events
            ''' until it is passed to Addsp_UTFGetInterSwitchEditingRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UTFGetInterSwitchEditingRow() As sp_UTFGetInterSwitchEditingRow
                Return CType(Me.NewRow,sp_UTFGetInterSwitchEditingRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory. It is the reason NewRow yields
            ''' sp_UTFGetInterSwitchEditingRow instances, which lets the CType casts in the Add
            ''' overload, in Newsp_UTFGetInterSwitchEditingRow and in the event overrides succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_UTFGetInterSwitchEditingRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it allocates typed row arrays, for
            ''' example in Select results.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UTFGetInterSwitchEditingRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event fires. The cast holds because every row in this table comes from
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_UTFGetInterSwitchEditingRowChanged(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the change is committed. An exception thrown by a handler of either the
            ''' base or the typed event stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_UTFGetInterSwitchEditingRowChanging(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Handlers receive the row after it has been marked deleted, so reading its current
            ''' values at this point fails. Only its original version remains readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_UTFGetInterSwitchEditingRowDeleted(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires while the row's values can still be read, so this is the place to inspect a
            ''' row that is about to be deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_UTFGetInterSwitchEditingRowDeleting(Me, New sp_UTFGetInterSwitchEditingRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchEditingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so no
            ''' pending deletion remains for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UTFGetInterSwitchEditingRow(ByVal row As sp_UTFGetInterSwitchEditingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the method named by XmlSchemaProviderAttribute for XML serialization. It
            ''' describes the table as a sequence of optional inline XML Schema content followed by
            ''' one diffgram element, plus fixed namespace and tableTypeName attributes. It also
            ''' makes sure the DataSet schema those attributes refer to is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Zero to unbounded elements from the XML Schema namespace, with lax validation,
                ' allow an inline schema to come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
                ' carrying the row data and its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Read from a freshly constructed DsProUTFFo, so the fixed value is the DataSet's
                ' default namespace and not any namespace set on a live instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UTFGetInterSwitchEditingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is done only when xs already holds schemas for the same target
                ' namespace. Otherwise the schema goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and holds the serialized bytes that every candidate
                        ' schema in xs is compared against.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte walk cheaply. A candidate of
                            ' 1,210 bytes is rejected at once against a 1,200-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream. The walk stops either
                                ' at the first pair of bytes that differ or when s1 reaches its
                                ' end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the walk ends with s1 at its end, the candidate is taken as
                                ' already present. The method returns without adding dsSchema
                                ' again, and the Finally block still runs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both buffers on every exit, including the early Return inside the
                        ' loop and any exception raised while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs had no schema for the target namespace or no
                ' candidate passed the comparison. The returned type then relies on dsSchema being
                ' in the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UTFGetInterSwitchViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetInterSwitchViewRow)
            
            ''' <summary>
            ''' Sets the fixed TableName, then builds the columns between BeginInit and EndInit, so
            ''' the table is only in a usable state after EndInit runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UTFGetInterSwitchView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but not its columns or rows. The
            ''' source table must belong to a DataSet, because its DataSet's settings are read.
            ''' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ''' DataSet's value; otherwise this table keeps inheriting them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            ''' The base constructor restores the columns from the serialized data. InitVars then
            ''' binds the column fields to those restored columns, so the accessors are not left
            ''' empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the cached field, not a lookup by name. The field is
            ''' only valid after InitClass or InitVars has assigned it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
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
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this returns a field that InitVars or InitClass must have
            ''' assigned; a column missing from the table leaves it Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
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
            ''' Callers that need a column object, for example to build a filter or a binding,
            ''' should use these accessors and not rebuild the column name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' Always equal to Rows.Count, so it includes rows marked Deleted that have not been
            ''' accepted yet. Browsable(false) hides it from designer property grids.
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
            ''' The index is zero-based and is passed straight to Rows, so an out-of-range value
            ''' throws from the collection. The cast assumes every row in the table is
            ''' sp_UTFGetInterSwitchViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetInterSwitchViewRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetInterSwitchViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' As with the editing table, the row must be detached and created by this table.
            ''' Adding it raises the table's Changing and Changed events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetInterSwitchViewRow(ByVal row As sp_UTFGetInterSwitchViewRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
