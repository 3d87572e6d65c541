' Defines one typed DataTable's columns, row factory, typed change events and XML schema hook, and
' a second table's column storage, constructors, accessors and row indexer, both nested in the
' dsCALSAVORateRef DataSet. A table is built by its parameterless constructor, which sets the name
' and then runs InitClass between BeginInit and EndInit to create and register the columns. For
' the Core table, the base class routes NewRow to NewRowFromBuilder, so every row is the typed row
' class and the casts in the typed factory and event overrides hold. Row notifications go through
' the base DataTable handlers first and then out as typed events. XML serialization asks
' GetTypedTableSchema for the table's schema type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits DataSet
        
        Partial Public Class TmpNorrotorXenosCoreDataTable
            Inherits TypedTableBase(Of TmpNorrotorXenosCoreRow)
            
            ''' <summary>
            ''' Creates the twenty columns and adds them in a fixed order, so ReferenceNo has
            ''' ordinal 0 and DiffFlag ordinal 19; code that reads rows by index depends on this
            ''' order. Every column is typed String, including those named for amounts, prices and
            ''' quantities, so any arithmetic needs the caller to parse the text. Running this twice
            ''' on one table would fail, because Columns.Add rejects a second column with an
            ''' existing name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element of each row in
                ' XML output, not as an attribute. The Nothing argument means the column has no
                ' computed expression.
                Me.columnReferenceNo = New DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnBaseDate = New DataColumn("BaseDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseDate)
                Me.columnFundCode = New DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnFundAccountNo = New DataColumn("FundAccountNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundAccountNo)
                Me.columnFundAccountName = New DataColumn("FundAccountName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundAccountName)
                Me.columnSecurityID = New DataColumn("SecurityID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityID)
                Me.columnSecurityName = New DataColumn("SecurityName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityName)
                Me.columnAlternativeSecurityCode = New DataColumn("AlternativeSecurityCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlternativeSecurityCode)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnUnrealizedPL = New DataColumn("UnrealizedPL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealizedPL)
                Me.columnTradingPL = New DataColumn("TradingPL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradingPL)
                Me.columnQuantity = New DataColumn("Quantity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnBookValue = New DataColumn("BookValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnCost = New DataColumn("Cost", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnMarketValue = New DataColumn("MarketValue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValue)
                Me.columnMarketPrice = New DataColumn("MarketPrice", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketPrice)
                Me.columnPriceType = New DataColumn("PriceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceType)
                Me.columnDataSource = New DataColumn("DataSource", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataSource)
                Me.columnVendorPrice = New DataColumn("VendorPrice", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVendorPrice)
                Me.columnDiffFlag = New DataColumn("DiffFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiffFlag)
                ' MaxLength limits the text each column holds. Assigning a longer string raises an
                ' ArgumentException, so a 51-character ReferenceNo is rejected rather than
                ' truncated.
                Me.columnReferenceNo.MaxLength = 50
                Me.columnBaseDate.MaxLength = 50
                Me.columnFundCode.MaxLength = 50
                Me.columnFundAccountNo.MaxLength = 50
                ' The two name columns, FundAccountName and SecurityName, allow 150 characters;
                ' every other column stops at 50.
                Me.columnFundAccountName.MaxLength = 150
                Me.columnSecurityID.MaxLength = 50
                Me.columnSecurityName.MaxLength = 150
                Me.columnAlternativeSecurityCode.MaxLength = 50
                Me.columnCurrency.MaxLength = 50
                Me.columnUnrealizedPL.MaxLength = 50
                Me.columnTradingPL.MaxLength = 50
                Me.columnQuantity.MaxLength = 50
                Me.columnBookValue.MaxLength = 50
                Me.columnCost.MaxLength = 50
                Me.columnMarketValue.MaxLength = 50
                Me.columnMarketPrice.MaxLength = 50
                Me.columnPriceType.MaxLength = 50
                Me.columnDataSource.MaxLength = 50
                Me.columnVendorPrice.MaxLength = 50
                Me.columnDiffFlag.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row that has this table's columns but is not yet in Rows. The
            ''' caller fills it and must add it to Rows, otherwise it is never stored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTmpNorrotorXenosCoreRow() As TmpNorrotorXenosCoreRow
                ' The cast succeeds because NewRow builds the row through NewRowFromBuilder, which
                ' returns the typed row class.
                Return CType(Me.NewRow,TmpNorrotorXenosCoreRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this method, so every row created by the table is a
                ' TmpNorrotorXenosCoreRow. Returning a plain DataRow would make the typed casts in
                ' this class fail.
                Return New TmpNorrotorXenosCoreRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when building arrays of
            ''' rows so that those arrays can be cast to the typed row type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TmpNorrotorXenosCoreRow)
            End Function
            
            ''' <summary>
            ''' The four overrides below share one pattern. Each calls the base handler, which
            ''' raises the untyped DataTable event, and then raises the matching typed event with
            ''' the row cast to TmpNorrotorXenosCoreRow and the same DataRowAction. Listeners to the
            ''' untyped events therefore hear each change before typed listeners do.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first keeps the standard RowChanged event working for code that
                ' subscribes through the plain DataTable API.
                MyBase.OnRowChanged(e)
                RaiseEvent TmpNorrotorXenosCoreRowChanged(Me, New TmpNorrotorXenosCoreRowChangeEvent(CType(e.Row,TmpNorrotorXenosCoreRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is applied. A handler that throws stops the change,
            ''' because the exception leaves the call that made it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The cast relies on every row of this table being the typed row class, which
                ' NewRowFromBuilder guarantees.
                RaiseEvent TmpNorrotorXenosCoreRowChanging(Me, New TmpNorrotorXenosCoreRowChangeEvent(CType(e.Row,TmpNorrotorXenosCoreRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the row is marked Deleted. Reading its current values in a handler
                ' throws, so its data is only reachable through DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                RaiseEvent TmpNorrotorXenosCoreRowDeleted(Me, New TmpNorrotorXenosCoreRowChangeEvent(CType(e.Row,TmpNorrotorXenosCoreRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires when Delete is called on a row, before it is marked Deleted, so the row's
            ''' current values can still be read here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent TmpNorrotorXenosCoreRowDeleting(Me, New TmpNorrotorXenosCoreRowChangeEvent(CType(e.Row,TmpNorrotorXenosCoreRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright instead of marking it Deleted, so it leaves no
            ''' pending deletion and GetChanges will not report it. Calling the row's Delete method
            ''' instead keeps the deletion visible to change tracking.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTmpNorrotorXenosCoreRow(ByVal row As TmpNorrotorXenosCoreRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table on behalf of the XML serializer and makes
            ''' sure the whole DataSet's schema is in xs. The type is a sequence of an optional,
            ''' unbounded element from the XML Schema namespace, followed by a required element from
            ''' the diffgram namespace, plus fixed attributes naming the DataSet namespace and this
            ''' table type. The DataSet schema is added to xs unless the byte comparison below finds
            ''' a matching schema already registered under the same target namespace.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dsCALSAVORateRef is built only to read its Namespace and its
                ' serializable schema; it holds no rows.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of inline schema
                ' elements, including none, come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 makes the diffgram element required. Lax processing validates its
                ' content only where a matching schema is known.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record which namespace and which typed table class the
                ' serialized data belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpNorrotorXenosCoreDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the DataSet's schema object, which is serialized below and compared
                ' against the schemas xs already holds for the same target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing for this target namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 is written once. Each candidate schema is rewritten into s2 for
                        ' comparison.
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are compared, in
                        ' the order the set enumerates them.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from surviving into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, so the byte loop runs only for
                            ' candidates of the same size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time while the bytes agree.
                                ' For two 10-byte streams that differ at the fourth byte, both
                                ' ReadByte calls still consume that byte, so the loop stops with
                                ' s1.Position at 4, short of 10, and the candidate is passed over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the scan went through every byte
                                ' position. The existing schema is taken as a match, and the type
                                ' is returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether a match returned early,
                        ' the loop ran out of candidates, or writing a schema threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or xs held no schema for the namespace.
                ' XmlSchemaSet.Add registers the schema so that later calls find it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpNorrotorXenosFAMDataTable
            Inherits TypedTableBase(Of TmpNorrotorXenosFAMRow)
            
            ''' <summary>
            ''' Each field holds one of this table's DataColumn objects and is returned by the
            ''' matching Column property. A field stays Nothing until a column is bound to it. Cost,
            ''' value, income and price fields appear twice, once with an LC suffix and once with a
            ''' BC suffix, each group beside its own currency field, LocalCcy or BaseCcy.
            ''' </summary>
            Private columnFundCode As DataColumn
            
            Private columnSecurityCode As DataColumn
            
            Private columnSecurityName As DataColumn
            
            Private columnRefNo As DataColumn
            
            Private columnBalanceType As DataColumn
            
            Private columnBaseDate As DataColumn
            
            Private columnLocalCcy As DataColumn
            
            Private columnSettlementCcy As DataColumn
            
            Private columnLS As DataColumn
            
            Private columnPosition As DataColumn
            
            Private columnBookCostLC As DataColumn
            
            Private columnBookValueLC As DataColumn
            
            Private columnAccruedInterestPaidLC As DataColumn
            
            Private columnReceivableIncomeLC As DataColumn
            
            Private columnAccruedDays As DataColumn
            
            Private columnDaysforaYear As DataColumn
            
            Private columnCouponEligibleBalance As DataColumn
            
            Private columnMarketPriceLC As DataColumn
            
            Private columnMarketValueLC As DataColumn
            
            Private columnUnrealizedPLLC As DataColumn
            
            Private columnBaseCcy As DataColumn
            
            Private columnBookCostBC As DataColumn
            
            Private columnBookValueBC As DataColumn
            
            Private columnAccruedInterestPaidBC As DataColumn
            
            Private columnReceivableIncomeBC As DataColumn
            
            Private columnMarketPriceBC As DataColumn
            
            Private columnMarketValueBC As DataColumn
            
            Private columnUnrealizedPLBC As DataColumn
            
            Private columnUnrealizedForexPLBC As DataColumn
            
            Private columnBookValueExchangeRate As DataColumn
            
            Private columnMarketValueExchangeRate As DataColumn
            
            ''' <summary>
            ''' The default constructor sets the table name first. It then creates the columns
            ''' inside BeginInit and EndInit, so the setup is treated as one initialization step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the name that the DataSet and XML serialization use for this table.
                Me.TableName = "TmpNorrotorXenosFAM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an untyped DataTable into a new typed one without copying its
            ''' columns or rows. The source table must belong to a DataSet, because table.DataSet is
            ''' read in each comparison.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values. When they match, the new table is left to take them
                ' from whatever DataSet it joins. For example, a source table that uses the
                ' DataSet's locale leaves Locale unset here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two culture objects with the
                ' same name count as equal.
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
            
            ''' <summary>
            ''' This is the deserialization constructor. The base DataTable restores the columns and
            ''' rows from info, so the columns come from the serialized data rather than being
            ''' created again here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors below return the stored DataColumn objects for use wherever a
            ''' DataColumn is needed, such as reading a row by column or building sort and filter
            ''' expressions. They create nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityCodeColumn() As DataColumn
                Get
                    Return Me.columnSecurityCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityNameColumn() As DataColumn
                Get
                    Return Me.columnSecurityName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefNoColumn() As DataColumn
                Get
                    Return Me.columnRefNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BalanceTypeColumn() As DataColumn
                Get
                    Return Me.columnBalanceType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseDateColumn() As DataColumn
                Get
                    Return Me.columnBaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalCcyColumn() As DataColumn
                Get
                    Return Me.columnLocalCcy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettlementCcyColumn() As DataColumn
                Get
                    Return Me.columnSettlementCcy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LSColumn() As DataColumn
                Get
                    Return Me.columnLS
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PositionColumn() As DataColumn
                Get
                    Return Me.columnPosition
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookCostLCColumn() As DataColumn
                Get
                    Return Me.columnBookCostLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueLCColumn() As DataColumn
                Get
                    Return Me.columnBookValueLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestPaidLCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestPaidLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReceivableIncomeLCColumn() As DataColumn
                Get
                    Return Me.columnReceivableIncomeLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedDaysColumn() As DataColumn
                Get
                    Return Me.columnAccruedDays
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DaysforaYearColumn() As DataColumn
                Get
                    Return Me.columnDaysforaYear
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponEligibleBalanceColumn() As DataColumn
                Get
                    Return Me.columnCouponEligibleBalance
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketPriceLCColumn() As DataColumn
                Get
                    Return Me.columnMarketPriceLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueLCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealizedPLLCColumn() As DataColumn
                Get
                    Return Me.columnUnrealizedPLLC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCcyColumn() As DataColumn
                Get
                    Return Me.columnBaseCcy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookCostBCColumn() As DataColumn
                Get
                    Return Me.columnBookCostBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueBCColumn() As DataColumn
                Get
                    Return Me.columnBookValueBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestPaidBCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestPaidBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReceivableIncomeBCColumn() As DataColumn
                Get
                    Return Me.columnReceivableIncomeBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketPriceBCColumn() As DataColumn
                Get
                    Return Me.columnMarketPriceBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueBCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealizedPLBCColumn() As DataColumn
                Get
                    Return Me.columnUnrealizedPLBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealizedForexPLBCColumn() As DataColumn
                Get
                    Return Me.columnUnrealizedForexPLBC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueExchangeRateColumn() As DataColumn
                Get
                    Return Me.columnBookValueExchangeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueExchangeRateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueExchangeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same value as Rows.Count, so rows marked Deleted but not yet accepted
            ''' are still counted. Browsable(false) hides the property from designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) returns the i-th row in Rows order as the
            ''' typed row class. An index below 0, or at or above Count, throws because the row
            ''' collection rejects it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TmpNorrotorXenosFAMRow
                Get
                    Return CType(Me.Rows(index),TmpNorrotorXenosFAMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declares the typed change events of this table. Subscribers attach
            ''' TmpNorrotorXenosFAMRowChangeEventHandler callbacks instead of the untyped
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpNorrotorXenosFAMRowChanging As TmpNorrotorXenosFAMRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpNorrotorXenosFAMRowChanged As TmpNorrotorXenosFAMRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
