' Defines two typed row tables nested in the DsProDevBo data set. sp_GetKIDataDataTable builds its
' 21 columns in InitClass, giving each a type and rules for nulls, length and write access. It
' creates typed rows through NewRowFromBuilder and passes the base table's row events on as typed
' events. GetTypedTableSchema produces the XML schema type used when the table is serialized on
' its own, and adds the data set schema to the caller's schema set unless a matching one is
' already there. sp_GetKODataDataTable gives typed column accessors, indexing, row adding and
' cloning over its own 18 columns.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits DataSet
        
        Partial Public Class sp_GetKIDataDataTable
            Inherits TypedTableBase(Of sp_GetKIDataRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn that InitClass creates and adds, so later
            ''' code reads the column through this field instead of looking it up by name.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnDerDescription As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnULUnitFaceValue As DataColumn
            
            Private columnULStockCode As DataColumn
            
            Private columnUnderlyingName As DataColumn
            
            Private columnResidualCash As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnFundAddress As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnManagerName As DataColumn
            
            Private columnqBranchCode As DataColumn
            
            ''' <summary>
            ''' Creates the columns in a fixed order, so qEventTrxID is ordinal 0 and qBranchCode is
            ''' ordinal 20, and then applies each column's constraints. Any code that sets values by
            ''' position must follow this order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row,
                ' not as an attribute.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnDerDescription = New DataColumn("DerDescription", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerDescription)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' The date and decimal columns are strongly typed, so a value that cannot be
                ' converted to Date or Decimal is rejected when it is assigned to the row.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnULUnitFaceValue = New DataColumn("ULUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnULUnitFaceValue)
                Me.columnULStockCode = New DataColumn("ULStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnULStockCode)
                Me.columnUnderlyingName = New DataColumn("UnderlyingName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingName)
                Me.columnResidualCash = New DataColumn("ResidualCash", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnResidualCash)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundAddress = New DataColumn("FundAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundAddress)
                Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnManagerName = New DataColumn("ManagerName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerName)
                Me.columnqBranchCode = New DataColumn("qBranchCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBranchCode)
                ' Columns with AllowDBNull set to false reject DBNull when a row is added or
                ' changed, so the row must carry a value for each of them. MaxLength limits the
                ' number of characters in a string, and a longer string raises an error when it is
                ' assigned.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnDerDescription.AllowDBNull = false
                Me.columnDerDescription.MaxLength = 500
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode holds at most 2 characters, so "AB" is accepted and "ABC" is refused.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' UnitFaceValue and ResidualCash are marked ReadOnly but still allow nulls. Once a
                ' row belongs to the table, assigning to these columns fails, so their values must
                ' be supplied when the row is first filled.
                Me.columnUnitFaceValue.ReadOnly = true
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency is limited to 3 characters and may not be null.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnOtherFee.AllowDBNull = false
                Me.columnULUnitFaceValue.AllowDBNull = false
                Me.columnULStockCode.AllowDBNull = false
                Me.columnULStockCode.MaxLength = 50
                Me.columnUnderlyingName.AllowDBNull = false
                Me.columnUnderlyingName.MaxLength = 200
                Me.columnResidualCash.ReadOnly = true
                Me.columnAgentCode.AllowDBNull = false
                Me.columnAgentCode.MaxLength = 50
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                ' FundAddress, ISINCode, ManagerName and qBranchCode have length limits but no
                ' null rule, so rows may leave them empty.
                Me.columnFundAddress.MaxLength = 350
                Me.columnISINCode.MaxLength = 50
                Me.columnManagerName.MaxLength = 50
                Me.columnqBranchCode.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a blank typed row that follows this table's schema but is not yet in Rows.
            ''' The caller fills it and then adds it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetKIDataRow() As sp_GetKIDataRow
                ' The cast succeeds because NewRow builds rows through the NewRowFromBuilder
                ' override below.
                Return CType(Me.NewRow,sp_GetKIDataRow)
            End Function
            
            ''' <summary>
            ''' Overrides row creation so that every row this table makes is an sp_GetKIDataRow,
            ''' which is what the casts in the event overrides and in Newsp_GetKIDataRow depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetKIDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that arrays and collections of rows
            ''' are built with that element type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetKIDataRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so handlers of the plain RowChanged event run before the typed
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checks the event's backing field so that the event arguments are only allocated
                ' when at least one handler is attached.
                If (Not (Me.sp_GetKIDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetKIDataRowChanged(Me, New sp_GetKIDataRowChangeEvent(CType(e.Row,sp_GetKIDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the event raised before a change is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetKIDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKIDataRowChanging(Me, New sp_GetKIDataRowChangeEvent(CType(e.Row,sp_GetKIDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, raised after a row has been deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetKIDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetKIDataRowDeleted(Me, New sp_GetKIDataRowChangeEvent(CType(e.Row,sp_GetKIDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern, raised before a row is deleted. The base call runs first, so any base
            ''' handler sees the deletion before typed handlers do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetKIDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetKIDataRowDeleting(Me, New sp_GetKIDataRowChangeEvent(CType(e.Row,sp_GetKIDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetKIDataRow(ByVal row As sp_GetKIDataRow)
                ' Rows.Remove takes the row out of the collection completely instead of marking it
                ' Deleted, so no pending deletion remains to be saved.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any number of XML Schema
            ''' elements, followed by one required diffgram element, plus two fixed attributes that
            ''' name the data set namespace and this table's type name. The data set schema is added
            ''' to xs only if no matching schema is found there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' A new DsProDevBo is created only to read its Namespace and its serializable
                ' schema.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As DsProDevBo = New DsProDevBo
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard may appear from zero up to an unbounded number of times. Lax
                ' processing validates only the elements for which a schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard requires at least one element, and it keeps the default
                ' maximum of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' FixedValue ties the attribute to the data set's namespace, so a reader can match
                ' the XML to this data set.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' The fixed table type name lets a reader map the XML back to this specific table
                ' class.
                attribute2.FixedValue = "sp_GetKIDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds schemas for the same target
                ' namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once into s1. Each existing schema of
                        ' that namespace is then written into s2, after s2 is emptied with
                        ' SetLength(0), so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ are skipped without reading a
                            ' byte. For example, 4000 bytes against 4012 bytes goes straight to
                            ' the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of bytes
                                ' that differ, or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the schema counts as already
                                ' present, so the type is returned without adding the schema a
                                ' second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the loop returns
                        ' early, finishes, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when there is no schema for the namespace or no match was found, so the
                ' data set schema is added and the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetKODataDataTable
            Inherits TypedTableBase(Of sp_GetKODataRow)
            
            ''' <summary>
            ''' Holds the column objects for the second table. Each accessor property returns one of
            ''' these fields.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnPurcDate As DataColumn
            
            Private columnAccInt As DataColumn
            
            Private columnProceed As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnFundAddress As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnManagerName As DataColumn
            
            Private columnBankCharges As DataColumn
            
            Private columnqBranchCode As DataColumn
            
            ''' <summary>
            ''' Names the table and then builds its columns between BeginInit and EndInit, so setup
            ''' is grouped as one initialization and not treated as separate user edits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetKOData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped table into this typed one. The table passed in must
            ''' belong to a DataSet, because table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning data set. Otherwise this table keeps inheriting them from its own data
                ' set.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two Locale objects for the same
                ' culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without a condition. Columns and rows are
                ' not copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the table from serialized data. The base constructor rebuilds the columns,
            ''' and InitVars is then called on the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the DataColumn fields directly, which lets callers get a
            ''' column's ordinal, type or constraints without using string names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PurcDateColumn() As DataColumn
                Get
                    Return Me.columnPurcDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccIntColumn() As DataColumn
                Get
                    Return Me.columnAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ProceedColumn() As DataColumn
                Get
                    Return Me.columnProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundAddressColumn() As DataColumn
                Get
                    Return Me.columnFundAddress
                End Get
            End Property
            
            ''' <summary>
            ''' qEventTrxID comes near the end of this table's column list, unlike the first table,
            ''' where it comes first. Code that works by position must account for this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ManagerNameColumn() As DataColumn
                Get
                    Return Me.columnManagerName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qBranchCodeColumn() As DataColumn
                Get
                    Return Me.columnqBranchCode
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. Its value is simply
            ''' Rows.Count.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position, cast to the typed row. An index outside 0
            ''' to Count minus 1 fails in the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetKODataRow
                Get
                    Return CType(Me.Rows(index),sp_GetKODataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below let handlers receive this table's rows as sp_GetKODataRow
            ''' values through sp_GetKODataRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetKODataRowChanging As sp_GetKODataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetKODataRowChanged As sp_GetKODataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetKODataRowDeleting As sp_GetKODataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetKODataRowDeleted As sp_GetKODataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built, normally one from NewRow. Constraints are
            ''' checked when Rows.Add runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_GetKODataRow(ByVal row As sp_GetKODataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column and returns it. The date and
            ''' decimal parameters are value types, so they always pass a value and never DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_GetKODataRow(ByVal qFundCode As String, ByVal qTrnCode As String, ByVal qStockCode As String, ByVal TradeDate As Date, ByVal PayDate As Date, ByVal PurcDate As Date, ByVal AccInt As Decimal, ByVal Proceed As Decimal, ByVal SettCurrency As String, ByVal AgentCode As String, ByVal FundName As String, ByVal Cost As Decimal, ByVal FundAddress As String, ByVal qEventTrxID As String, ByVal ISINCode As String, ByVal ManagerName As String, ByVal BankCharges As Decimal, ByVal qBranchCode As String) As sp_GetKODataRow
                ' NewRow gives a detached row with this table's schema. The cast expects the typed
                ' row class.
                Dim rowsp_GetKODataRow As sp_GetKODataRow = CType(Me.NewRow,sp_GetKODataRow)
                ' ItemArray assigns values by position, so this array must follow the table's
                ' column order: qFundCode first and qBranchCode last, 18 values in all. Reordering
                ' either the array or the columns would put values in the wrong columns or fail
                ' type conversion.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qTrnCode, qStockCode, TradeDate, PayDate, PurcDate, AccInt, Proceed, SettCurrency, AgentCode, FundName, Cost, FundAddress, qEventTrxID, ISINCode, ManagerName, BankCharges, qBranchCode}
                rowsp_GetKODataRow.ItemArray = columnValuesArray
                ' Constraint checks and the row-changing and row-changed events happen here, so an
                ' invalid value makes the call fail after the row was built but before it is
                ' returned.
                Me.Rows.Add(rowsp_GetKODataRow)
                Return rowsp_GetKODataRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast assumes the base Clone returns an instance of this class. InitVars is
                ' then run on the copy before it is returned.
                Dim cln As sp_GetKODataDataTable = CType(MyBase.Clone,sp_GetKODataDataTable)
                cln.InitVars
                Return cln
            End Function
            
        End Class
        
    End Class
    
End Namespace
