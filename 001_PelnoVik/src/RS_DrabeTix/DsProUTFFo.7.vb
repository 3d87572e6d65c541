' Defines typed DataTable classes nested in the DsProUTFFo DataSet: one table stores minimum and
' maximum amounts keyed by Type, FieldName, FieldValue and Currency, and the other exposes a wide
' row of columns named for trade and settlement dates, units, proceeds, charges and commissions
' through typed column accessors. In the first table, InitClass builds six columns and a
' four-column primary key, InitVars re-points the typed column fields by name after cloning or
' deserialization, and NewRowFromBuilder makes every row that NewRow creates a typed row. Base
' DataTable row events are forwarded as typed events after the base handler has run.
' GetTypedTableSchema returns an XML schema type for serialization and adds the dataset schema to
' the caller's schema set only when no byte-identical schema is already there. The second table's
' constructors set its name and inherited settings, and its properties hand out the column objects
' held in private fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFTransactionLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaUTFTransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base DataTable has raised its own RowDeleting,
            ''' with the row still readable because it has not yet been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFTransactionLimitCalsavoRowDeleting As aaUTFTransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base DataTable has marked the row deleted, so
            ''' handlers should not read current values from it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFTransactionLimitCalsavoRowDeleted As aaUTFTransactionLimitCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFTransactionLimitCalsavoRow(ByVal row As aaUTFTransactionLimitCalsavoRow)
                ' The row must come from this table's NewRow; adding a row that belongs to another
                ' table, or one already added, makes Rows.Add throw. Adding also checks the
                ' primary key, so a second row with the same Type, FieldName, FieldValue and
                ' Currency raises a ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFTransactionLimitCalsavoRow(ByVal Type As String, ByVal FieldName As String, ByVal FieldValue As String, ByVal Currency As String, ByVal MinAmt As Decimal, ByVal MaxAmt As Decimal) As aaUTFTransactionLimitCalsavoRow
                ' NewRow routes through NewRowFromBuilder, so the cast always yields the typed row
                ' class.
                Dim rowaaUTFTransactionLimitCalsavoRow As aaUTFTransactionLimitCalsavoRow = CType(Me.NewRow,aaUTFTransactionLimitCalsavoRow)
                ' The array order must match the column order set in InitClass; for example ("A",
                ' "Fund", "X1", "MYR", 100D, 5000D) puts 100 in MinAmt and 5000 in MaxAmt, and
                ' swapping the last two values would swap the limits.
                Dim columnValuesArray() As Object = New Object() {Type, FieldName, FieldValue, Currency, MinAmt, MaxAmt}
                ' Assigning ItemArray validates each value against its column, so a Currency
                ' string of four characters fails the MaxLength of 3 before the row is ever added.
                rowaaUTFTransactionLimitCalsavoRow.ItemArray = columnValuesArray
                ' Any constraint failure here leaves the row detached and the table unchanged, and
                ' nothing is returned.
                Me.Rows.Add(rowaaUTFTransactionLimitCalsavoRow)
                Return rowaaUTFTransactionLimitCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTypeFieldNameFieldValueCurrency(ByVal Type As String, ByVal FieldName As String, ByVal FieldValue As String, ByVal Currency As String) As aaUTFTransactionLimitCalsavoRow
                ' Find uses the primary key set by Constraint1, so the values must be given in the
                ' key order Type, FieldName, FieldValue, Currency; it returns Nothing when no row
                ' matches, and string comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {Type, FieldName, FieldValue, Currency}),aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into the instance that CreateInstance returns,
                ' which is why this cast to the typed table succeeds.
                Dim cln As aaUTFTransactionLimitCalsavoDataTable = CType(MyBase.Clone,aaUTFTransactionLimitCalsavoDataTable)
                ' Without this call the clone's typed column fields would not point at the clone's
                ' own columns, and its typed accessors would read the wrong table's columns or
                ' Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to get the new empty table, so the result
                ' keeps the typed class rather than a plain DataTable.
                Return New aaUTFTransactionLimitCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnType = MyBase.Columns("Type")
                Me.columnFieldName = MyBase.Columns("FieldName")
                Me.columnFieldValue = MyBase.Columns("FieldValue")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnMinAmt = MyBase.Columns("MinAmt")
                Me.columnMaxAmt = MyBase.Columns("MaxAmt")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order that the six-value
                ' AddaaUTFTransactionLimitCalsavoRow overload writes through ItemArray, so
                ' reordering these lines changes which value lands in which column.
                Me.columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnFieldName = New DataColumn("FieldName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldName)
                Me.columnFieldValue = New DataColumn("FieldValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFieldValue)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnMinAmt = New DataColumn("MinAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinAmt)
                Me.columnMaxAmt = New DataColumn("MaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaxAmt)
                ' The final True makes these four columns the table's primary key, which both
                ' enforces that no two rows share all four values and enables
                ' FindByTypeFieldNameFieldValueCurrency; two rows may still share any three of
                ' them, such as the same Type, FieldName and FieldValue in different currencies.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnType, Me.columnFieldName, Me.columnFieldValue, Me.columnCurrency}, true))
                ' Every column rejects DBNull, so a new row must have all six values set before it
                ' can be added, including both amounts.
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 50
                Me.columnFieldName.AllowDBNull = false
                Me.columnFieldName.MaxLength = 100
                Me.columnFieldValue.AllowDBNull = false
                Me.columnFieldValue.MaxLength = 200
                Me.columnCurrency.AllowDBNull = false
                ' Limits the Currency value to three characters; longer strings are rejected when
                ' assigned.
                Me.columnCurrency.MaxLength = 3
                Me.columnMinAmt.AllowDBNull = false
                Me.columnMaxAmt.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFTransactionLimitCalsavoRow() As aaUTFTransactionLimitCalsavoRow
                ' Returns a detached typed row that carries the table's schema but is not in Rows
                ' until it is passed to AddaaUTFTransactionLimitCalsavoRow.
                Return CType(Me.NewRow,aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this to construct each row, which is what makes every
                ' cast of this table's rows to the typed row class succeed.
                Return New aaUTFTransactionLimitCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it needs to create arrays of rows, so arrays
                ' it builds hold the typed row class.
                Return GetType(aaUTFTransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the table's ordinary RowChanged event fires
                ' before the typed event.
                MyBase.OnRowChanged(e)
                ' e.Action tells handlers whether the change was an add, change, commit or
                ' rollback.
                RaiseEvent aaUTFTransactionLimitCalsavoRowChanged(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets the plain RowChanging handlers run before the typed
                ' one; an exception thrown in either stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaUTFTransactionLimitCalsavoRowChanging(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base event fires first, then the typed Deleted event for the same row.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaUTFTransactionLimitCalsavoRowDeleted(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handling first, then the typed Deleting event, matching the order used by
                ' the other three overrides.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaUTFTransactionLimitCalsavoRowDeleting(Me, New aaUTFTransactionLimitCalsavoRowChangeEvent(CType(e.Row,aaUTFTransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFTransactionLimitCalsavoRow(ByVal row As aaUTFTransactionLimitCalsavoRow)
                ' Rows.Remove takes the row out of the collection at once and leaves it detached,
                ' so unlike marking it deleted, no deleted-row state remains for later change
                ' tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and serializable schema;
                ' its data is never used.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of 0 with MaxOccurs of Decimal.MaxValue makes the schema-namespace
                ' element optional and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates the wildcard content only where a matching schema is
                ' available and accepts it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required exactly once, since MaxOccurs is left at its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFTransactionLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for the dataset's target namespace, each is
                ' compared byte for byte with this one before deciding whether to add it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The second stream is reused for each candidate, so it is emptied
                            ' first to avoid comparing against leftover bytes from the previous
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot be equal, so the byte comparison is
                            ' skipped; only same-length candidates are read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance their streams, so the loop stops
                                ' either at the end or one byte past the first mismatch.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' For two 10-byte schemas that differ at the fifth byte, both
                                ' positions stop at 5, which is not 10, so the next candidate is
                                ' tried; only a full match reaches the end and returns without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the loop returned
                        ' early, finished or threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched byte for byte, including when the
                ' namespace was absent or held only different schemas, so the set can end up with
                ' more than one schema for the same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class UTFEntryViewDataTable
            Inherits TypedTableBase(Of UTFEntryViewRow)
            
            ''' <summary>
            ''' Each of these fields holds the DataColumn that the matching read-only property below
            ''' returns, so the properties do no lookup by name.
            ''' </summary>
            Private columnqUTFTrnID As DataColumn
            
            Private columnqUTFOrderID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnqCampaignCode As DataColumn
            
            Private columnqChargeCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnExpSettleDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnSettleMethod As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnReconKey As DataColumn
            
            Private columnOrderUnit As DataColumn
            
            Private columnOrderProceed As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnTranUnit As DataColumn
            
            Private columnGrossProceed As DataColumn
            
            Private columnTranCost As DataColumn
            
            Private columnNetProceed As DataColumn
            
            Private columnUpfrontRate As DataColumn
            
            Private columnUpfrontCharge As DataColumn
            
            Private columnCpgUpFrAmt As DataColumn
            
            Private columnUpfrontRebate As DataColumn
            
            Private columnBankCharges As DataColumn
            
            Private columnGSTAmount As DataColumn
            
            Private columnBaseCommRate As DataColumn
            
            Private columnBaseCommAmt As DataColumn
            
            Private columnCpgCommAmt As DataColumn
            
            Private columnCommAdj As DataColumn
            
            Private columnSwitchFee As DataColumn
            
            Private columnTransferFee As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnThirdPartyRefId As DataColumn
            
            Private columnEPFTransactionCode As DataColumn
            
            Private columnReleaseControl As DataColumn
            
            Private columnFullRedemption As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnUploaded As DataColumn
            
            Private columnErrDesc As DataColumn
            
            Private columnqBreachID As DataColumn
            
            Private columnqApprovalID As DataColumn
            
            Private columnApprovedDate As DataColumn
            
            Private columnqUTFGroupID As DataColumn
            
            Private columnqOrderBreachID As DataColumn
            
            Private columnExcludeCost As DataColumn
            
            Private columnDealerKeyInDate As DataColumn
            
            Private columnDealerKeyInBy As DataColumn
            
            Private columnCancelDate As DataColumn
            
            Private columnCancelBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnOriAccountCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnNetInvAmt As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            Private columnPRSContributeType As DataColumn
            
            Private columnStockName As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built, and BeginInit and EndInit
                ' bracket InitClass so that setup runs as one initialization step.
                MyBase.New
                Me.TableName = "UTFEntryView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings from an existing table; the table must belong to a DataSet,
                ' because each check reads table.DataSet and would throw on Nothing.
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where the source differs from its dataset, so a value
                ' that matches the dataset's is left to the default instead of being fixed on this
                ' table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Only the name, prefix, capacity and any differing settings are copied; columns
                ' and rows of the source table are not.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's columns and rows from the serialized
                ' data, and InitVars must follow so the typed column fields point at those
                ' restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    ' Returns the stored field directly, so the result is whatever column object
                    ' the constructor's initialization last bound, with no check that it is still
                    ' in this table.
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As DataColumn
                Get
                    Return Me.columnqChargeCode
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
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As DataColumn
                Get
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As DataColumn
                Get
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As DataColumn
                Get
                    Return Me.columnReconKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As DataColumn
                Get
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As DataColumn
                Get
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As DataColumn
                Get
                    Return Me.columnTranCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    ' Like the other accessors, this returns the field as stored and does no
                    ' validation or lookup.
                    Return Me.columnBankCharges
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
