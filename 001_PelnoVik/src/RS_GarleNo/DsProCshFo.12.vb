' Defines strongly typed tables nested in the DsProCshFo dataset: a cash pool fund table keyed by
' a unique S_Name, and a TmpCYDATRAWithdrawalProcess table that keeps its columns in private
' fields and exposes them through read-only properties. New rows come from NewRow, which calls
' NewRowFromBuilder, so every row the tables create is of the typed row class and the casts
' elsewhere hold. Column fields are filled by InitClass when a table is built from scratch, and by
' InitVars when a clone or a deserialized table must find its existing columns by name. Base row
' notifications are passed on to typed events. GetTypedTableSchema supplies the XML schema type
' and adds the dataset schema to a schema set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class CashPoolFundDataTable
            Inherits TypedTableBase(Of CashPoolFundRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has handled the change; handlers get
            ''' the row already cast to CashPoolFundRow plus the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowChanged As CashPoolFundRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, so handlers see the row before the delete takes effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowDeleting As CashPoolFundRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has been marked deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CashPoolFundRowDeleted As CashPoolFundRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewCashPoolFundRow. Rows.Add throws if the row already belongs to
            ''' a table, if a non-null column is empty, or if its S_Name duplicates an existing row;
            ''' in each case nothing is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddCashPoolFundRow(ByVal row As CashPoolFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call. The values are matched to columns by position,
            ''' so the array order must follow the column order set up in InitClass. For example,
            ''' ("A1", "Fund A", "Desc", "USD", "MYR", 1.25, "G1", "N1") returns a row whose S_Name
            ''' is "N1", and a second call with S_Name "N1" fails the unique constraint in Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddCashPoolFundRow(ByVal qFundCode As String, ByVal FundName As String, ByVal FundDesc As String, ByVal FundCurrency As String, ByVal PricingCurrency As String, ByVal Price As Double, ByVal GroupDesc As String, ByVal S_Name As String) As CashPoolFundRow
                Dim rowCashPoolFundRow As CashPoolFundRow = CType(Me.NewRow,CashPoolFundRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundDesc, FundCurrency, PricingCurrency, Price, GroupDesc, S_Name}
                rowCashPoolFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowCashPoolFundRow)
                Return rowCashPoolFundRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works because InitClass makes S_Name the primary key. It returns Nothing
            ''' when no row has that S_Name, and the comparison follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByS_Name(ByVal S_Name As String) As CashPoolFundRow
                Return CType(Me.Rows.Find(New Object() {S_Name}),CashPoolFundRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
            ''' points the column fields at the clone's own columns, so the clone's typed accessors
            ''' read the clone and not this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As CashPoolFundDataTable = CType(MyBase.Clone,CashPoolFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base methods such as Clone call this, so copies keep the typed class instead of
            ''' becoming a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New CashPoolFundDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnPricingCurrency = MyBase.Columns("PricingCurrency")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnGroupDesc = MyBase.Columns("GroupDesc")
                Me.columnS_Name = MyBase.Columns("S_Name")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundDesc = New DataColumn("FundDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnPricingCurrency = New DataColumn("PricingCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPricingCurrency)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnGroupDesc = New DataColumn("GroupDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupDesc)
                Me.columnS_Name = New DataColumn("S_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnS_Name)
                ' The last argument makes this constraint the primary key, which is what
                ' FindByS_Name's Rows.Find needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnS_Name}, true))
                ' Every string column here is non-null and length-limited. A string longer than
                ' MaxLength is rejected when it is assigned.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 4000
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnFundDesc.AllowDBNull = false
                Me.columnFundDesc.MaxLength = 350
                Me.columnFundCurrency.AllowDBNull = false
                ' Both currency columns take at most three characters, so "USD" fits and "USDX" is
                ' rejected.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnPricingCurrency.AllowDBNull = false
                Me.columnPricingCurrency.MaxLength = 3
                ' Price gets no AllowDBNull setting, so it is the only column here that can stay
                ' DBNull.
                Me.columnGroupDesc.AllowDBNull = false
                Me.columnGroupDesc.MaxLength = 100
                Me.columnS_Name.AllowDBNull = false
                ' Matches the unique constraint added above and keeps a single index on S_Name.
                Me.columnS_Name.Unique = true
                Me.columnS_Name.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewCashPoolFundRow() As CashPoolFundRow
                Return CType(Me.NewRow,CashPoolFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CashPoolFundRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(CashPoolFundRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.CashPoolFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowChanged(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.CashPoolFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowChanging(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.CashPoolFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowDeleted(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.CashPoolFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent CashPoolFundRowDeleting(Me, New CashPoolFundRowChangeEvent(CType(e.Row,CashPoolFundRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveCashPoolFundRow(ByVal row As CashPoolFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is made only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema slot may occur any number of times, including zero. The diffgram slot
                ' below requires at least one occurrence, and Lax processing validates the content
                ' only where a schema for it is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes carry the dataset namespace and the table class name, so a
                ' reader can tie the content to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "CashPoolFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already has schemas for this target namespace;
                ' otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serialize the dataset schema once into s1, which then serves as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate so bytes from an earlier, longer
                            ' schema cannot remain at its end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Compares the two streams byte by byte and stops at the first
                                ' difference or at the end of s1. For example, with two 10-byte
                                ' schemas that first differ at index 3, the loop stops with
                                ' Position 4, so there is no match and the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the same
                                ' schema is already in xs and adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matches, including when the namespace has
                ' schemas and none are byte-identical, so xs ends up holding this dataset's
                ' schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn that a typed property returns; the fields
            ''' stay Nothing until the table's columns have been set up or looked up.
            ''' </summary>
            Private columnqTempTrnID As DataColumn
            
            Private columnqBatchID As DataColumn
            
            Private columnNotificationDate As DataColumn
            
            Private columnProcessDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnGrossProceed As DataColumn
            
            Private columnNetProceed As DataColumn
            
            Private columnExpMngFee As DataColumn
            
            Private columnExpPerformanceFee As DataColumn
            
            Private columnExpBankCharges As DataColumn
            
            Private columnType As DataColumn
            
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' The exchange rate and the three MYR amount columns below are separate columns; this
            ''' table does not derive any of them from the others.
            ''' </summary>
            Private columnExchgRateToMYR As DataColumn
            
            Private columnGrossAmountMYR As DataColumn
            
            Private columnNetAmountMYR As DataColumn
            
            Private columnExpBankChargesMYR As DataColumn
            
            Private columnChequeNo As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnMiddleExchangeRate As DataColumn
            
            Private columnProcessedDate As DataColumn
            
            Private columnProcessedBy As DataColumn
            
            Private columnChequeDate As DataColumn
            
            Private columnReportDateOne As DataColumn
            
            Private columnReportDateTwo As DataColumn
            
            Private columnApproveDate As DataColumn
            
            Private columnApprovedBy As DataColumn
            
            Private columnPaymentMode As DataColumn
            
            Private columnRequestApproveDate As DataColumn
            
            Private columnRequestApprovedBy As DataColumn
            
            Private columnGenFeeDate As DataColumn
            
            Private columnExpCustFee As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The name is set before initialization. BeginInit and EndInit bracket InitClass
                ' so the column and constraint setup completes as one step when EndInit runs.
                MyBase.New
                Me.TableName = "TmpCYDATRAWithdrawalProcess"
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
                ' owning dataset's, so settings that match keep following the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two culture objects for the same culture
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they are not
                ' inherited from the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its field unchanged, giving callers the DataColumn
            ''' object for use in expressions, sorting or Find without looking columns up by string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As DataColumn
                Get
                    Return Me.columnqBatchID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NotificationDateColumn() As DataColumn
                Get
                    Return Me.columnNotificationDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    Return Me.columnProcessDate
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
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    Return Me.columnGrossProceed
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
            Public ReadOnly Property ExpMngFeeColumn() As DataColumn
                Get
                    Return Me.columnExpMngFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpPerformanceFeeColumn() As DataColumn
                Get
                    Return Me.columnExpPerformanceFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBankChargesColumn() As DataColumn
                Get
                    Return Me.columnExpBankCharges
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the column for the rate to MYR, kept beside the gross, net and bank-charge
            ''' MYR columns that follow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateToMYRColumn() As DataColumn
                Get
                    Return Me.columnExchgRateToMYR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossAmountMYRColumn() As DataColumn
                Get
                    Return Me.columnGrossAmountMYR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountMYRColumn() As DataColumn
                Get
                    Return Me.columnNetAmountMYR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBankChargesMYRColumn() As DataColumn
                Get
                    Return Me.columnExpBankChargesMYR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChequeNoColumn() As DataColumn
                Get
                    Return Me.columnChequeNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MiddleExchangeRateColumn() As DataColumn
                Get
                    Return Me.columnMiddleExchangeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessedDateColumn() As DataColumn
                Get
                    Return Me.columnProcessedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessedByColumn() As DataColumn
                Get
                    Return Me.columnProcessedBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChequeDateColumn() As DataColumn
                Get
                    Return Me.columnChequeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportDateOneColumn() As DataColumn
                Get
                    Return Me.columnReportDateOne
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportDateTwoColumn() As DataColumn
                Get
                    Return Me.columnReportDateTwo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApproveDateColumn() As DataColumn
                Get
                    Return Me.columnApproveDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedByColumn() As DataColumn
                Get
                    Return Me.columnApprovedBy
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the payment mode column; like every accessor here it gives Nothing if read
            ''' before the table's columns are set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentModeColumn() As DataColumn
                Get
                    Return Me.columnPaymentMode
                End Get
            End Property
            
        End Class
        
    End Class
End Namespace
