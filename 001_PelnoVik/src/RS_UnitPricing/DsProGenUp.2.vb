' Defines two typed tables nested in the DsProGenUp dataset: one with twelve columns keyed
' uniquely by qEventTrxID, and sp_BoGenerateValGainsDataTable with typed row access plus add,
' remove and clone operations. Rows for both come from NewRow, which calls the NewRowFromBuilder
' overrides so that every row is the typed class. A row joins a table only when it is passed to
' Rows.Add. Row changes and deletions reach the base DataTable handlers first and are then passed
' on as typed events that carry the row and its action. GetTypedTableSchema describes the first
' table for XML serialization and adds the dataset schema to a schema set unless an identical copy
' is already there.
Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class LorvoVexInterfundRebateDataTable
            Inherits TypedTableBase(Of LorvoVexInterfundRebateRow)
            
            ''' <summary>
            ''' Holds the key column created in InitClass; with the other column fields it lets code
            ''' reach a column directly instead of looking it up by name in Columns.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnMarketValue As DataColumn
            
            Private columnFDMgr As DataColumn
            
            Private columnSTMgr As DataColumn
            
            Private columnRebate As DataColumn
            
            Private columnRedeem As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, so ItemArray positions follow it: index 0 is
                ' qEventTrxID, index 5 is MarketValue and index 11 is KeyInBy.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' MarketValue, Rebate and Redeem are Decimal while FDMgr and STMgr are Double, so
                ' arithmetic that mixes them converts between the two types, and the Double values
                ' carry binary rounding.
                Me.columnMarketValue = New DataColumn("MarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValue)
                Me.columnFDMgr = New DataColumn("FDMgr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFDMgr)
                Me.columnSTMgr = New DataColumn("STMgr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTMgr)
                Me.columnRebate = New DataColumn("Rebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebate)
                Me.columnRedeem = New DataColumn("Redeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRedeem)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the primary key, so Rows.Find can look rows
                ' up by qEventTrxID and adding a second row with the same ID throws a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Because nulls are disallowed, adding a row whose qEventTrxID was never set
                ' throws a NoNullAllowedException.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is checked when a value is assigned: a 20-character qEventTrxID is
                ' rejected with an ArgumentException, while 19 characters fit; the limits below
                ' work the same way.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewLorvoVexInterfundRebateRow() As LorvoVexInterfundRebateRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast cannot fail; the
                ' row stays detached until Rows.Add, so the key and null rules are checked only
                ' then.
                Return CType(Me.NewRow,LorvoVexInterfundRebateRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every row it creates, including rows loaded from a
                ' database or XML, so the casts in the event overrides always receive the typed
                ' row.
                Return New LorvoVexInterfundRebateRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class asks for this type when it builds row arrays, which lets methods
                ' such as Select return typed rows.
                Return GetType(LorvoVexInterfundRebateRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first so plain RowChanged handlers see the change before the
                ' typed event; the check skips building the event object when nobody subscribes.
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexInterfundRebateRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexInterfundRebateRowChanged(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging handler propagates out of the edit or add,
                ' so a typed handler can veto the change by throwing.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexInterfundRebateRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexInterfundRebateRowChanging(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' A row that had been loaded or accepted is already in the Deleted state here, so
                ' reading its current values throws DeletedRowInaccessibleException; only Original
                ' values remain readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexInterfundRebateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexInterfundRebateRowDeleted(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the delete takes effect, so handlers can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexInterfundRebateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexInterfundRebateRowDeleting(Me, New LorvoVexInterfundRebateRowChangeEvent(CType(e.Row,LorvoVexInterfundRebateRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveLorvoVexInterfundRebateRow(ByVal row As LorvoVexInterfundRebateRow)
                ' Rows.Remove drops the row at once instead of marking it Deleted, so a later
                ' update has no delete to send for it; it throws if the row is not in this table.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The element content stays open, and the column definitions reach readers through
                ' the dataset schema that is added to xs below.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' This temporary dataset only supplies the namespace and the serializable schema;
                ' its tables are not touched.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' so an inline schema can come before the data.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard, from the diffgram namespace, must appear at least once; Lax
                ' processing validates its content only where a declaration is available.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the dataset's namespace and this table's type name,
                ' so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexInterfundRebateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for this target namespace, each one is compared byte
                ' for byte with the dataset schema, and an identical one ends the method without
                ' adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Emptying s2 means each candidate is written into a clean stream, so
                            ' its length is compared fairly with s1.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first because the byte loop assumes both
                            ' streams run out at the same time.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together and stop at the first differing
                                ' byte; if two 100-byte schemas differ at the 40th byte, s1 stops
                                ' at position 40 rather than 100, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally covers the early Return from inside the loop as well
                        ' as the normal exit.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or when no existing schema
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_BoGenerateValGainsDataTable
            Inherits TypedTableBase(Of sp_BoGenerateValGainsRow)
            
            ''' <summary>
            ''' BeginInit and EndInit surround InitClass so that column and constraint setup is
            ''' applied as a single initialization under the fixed table name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_BoGenerateValGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so two separate CultureInfo objects for the same
                ' culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data, and InitVars then
                ' binds the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_BoGenerateValGainsRow
                Get
                    ' Indexes Rows directly, so deleted rows are included, and any index outside 0
                    ' to Count-1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),sp_BoGenerateValGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised from the OnRow overrides below, always after the matching
            ''' base event.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BoGenerateValGainsRowChanging As sp_BoGenerateValGainsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BoGenerateValGainsRowChanged As sp_BoGenerateValGainsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BoGenerateValGainsRowDeleting As sp_BoGenerateValGainsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_BoGenerateValGainsRowDeleted As sp_BoGenerateValGainsRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_BoGenerateValGainsRow(ByVal row As sp_BoGenerateValGainsRow)
                ' The row should come from this table's NewRow and still be detached; adding a row
                ' that already belongs to a table throws an ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_BoGenerateValGainsRow() As sp_BoGenerateValGainsRow
                Dim rowsp_BoGenerateValGainsRow As sp_BoGenerateValGainsRow = CType(Me.NewRow,sp_BoGenerateValGainsRow)
                ' A zero-length array assigns no column values, so the row keeps the defaults
                ' NewRow gave it before Rows.Add attaches it.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_BoGenerateValGainsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BoGenerateValGainsRow)
                Return rowsp_BoGenerateValGainsRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Base Clone builds the copy through CreateInstance, which is why the cast holds;
                ' InitVars then rebinds the fields to the clone's own columns, and the clone has
                ' the structure but no rows.
                Dim cln As sp_BoGenerateValGainsDataTable = CType(MyBase.Clone,sp_BoGenerateValGainsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class keeps copies made by the base class, such as Clone, as
                ' sp_BoGenerateValGainsDataTable.
                Return New sp_BoGenerateValGainsDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_BoGenerateValGainsRow() As sp_BoGenerateValGainsRow
                ' Returns a detached row that joins the table only through
                ' Addsp_BoGenerateValGainsRow or Rows.Add.
                Return CType(Me.NewRow,sp_BoGenerateValGainsRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes every row the base class creates a sp_BoGenerateValGainsRow, so the casts
                ' in Item and the event overrides hold.
                Return New sp_BoGenerateValGainsRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, for example in
                ' Select.
                Return GetType(sp_BoGenerateValGainsRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Same order as the first table: base handlers run first, and the typed event is
                ' built only when someone has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_BoGenerateValGainsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoGenerateValGainsRowChanged(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws here aborts the pending change before it is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoGenerateValGainsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BoGenerateValGainsRowChanging(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row is already Deleted here if it had been loaded or accepted, so only its
                ' Original values can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoGenerateValGainsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BoGenerateValGainsRowDeleted(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the delete is applied, while the row's current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoGenerateValGainsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoGenerateValGainsRowDeleting(Me, New sp_BoGenerateValGainsRowChangeEvent(CType(e.Row,sp_BoGenerateValGainsRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_BoGenerateValGainsRow(ByVal row As sp_BoGenerateValGainsRow)
                ' Removes the row immediately rather than marking it Deleted, so no delete remains
                ' for a later update; it throws if the row is not in this table.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
