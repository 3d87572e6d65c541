' Defines a typed ADO.NET table of 34 columns, all required, keyed by the unique string qCshTrnID,
' with typed accessors for columns, rows, lookup, add, remove and change events. InitClass builds
' the columns in a fixed order, sets their limits and makes qCshTrnID the primary key; the column
' fields it fills are what the typed properties return. Rows are created detached by
' NewFoCshProposeTrnRow (through NewRowFromBuilder), filled, then attached by an
' AddFoCshProposeTrnRow overload, where the base table enforces the null, length and key rules.
' Clone and CreateInstance copy the schema into a new instance of this class, and InitVars must
' then rebind the column fields by name. The OnRow overrides relay each base row event as a typed
' event. Option Strict Off lets values convert implicitly here, so a wrong type fails at run time
' instead of at build time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic

Namespace RS_CashService
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class FoCshProposeTrnDataTable
        Inherits TypedTableBase(Of FoCshProposeTrnRow)
        
        ''' <summary>
        ''' Primary key column: a String of at most 19 characters that cannot be null, backed by the
        ''' unique constraint made in InitClass. FindByqCshTrnID searches this column, and adding a
        ''' second row with the same value throws.
        ''' </summary>
        Private columnqCshTrnID As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        ''' <summary>
        ''' Rate is a Double, while the money amounts that follow are Decimal; with Option Strict
        ''' Off, arithmetic that mixes them converts without a warning.
        ''' </summary>
        Private columnRate As DataColumn
        
        Private columnMaturityPrinciple As DataColumn
        
        Private columnFaceValue As DataColumn
        
        Private columnCost As DataColumn
        
        Private columnSettCurrency As DataColumn
        
        Private columnLiquidityProceed As DataColumn
        
        Private columnProceed As DataColumn
        
        ''' <summary>
        ''' The four date columns from here on are typed Date and required, so every row must carry
        ''' a real date in each.
        ''' </summary>
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqCshType As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnSourceBankAccNo As DataColumn
        
        ''' <summary>
        ''' ExchgRateSF is a Double like Rate, not a Decimal like the amounts it would be applied
        ''' to.
        ''' </summary>
        Private columnExchgRateSF As DataColumn
        
        Private columnCustodianCode As DataColumn
        
        Private columnCustodianFee As DataColumn
        
        ''' <summary>
        ''' Uploaded holds at most one character, because InitClass sets MaxLength to 1.
        ''' </summary>
        Private columnUploaded As DataColumn
        
        ''' <summary>
        ''' ErrDesc has no practical length limit (Integer.MaxValue) but is still non-null, so a row
        ''' with no error text needs a string value here, not DBNull.
        ''' </summary>
        Private columnErrDesc As DataColumn
        
        ''' <summary>
        ''' RolloverFlag and Tenor, which follows, are Integer columns, not Boolean or Date.
        ''' </summary>
        Private columnRolloverFlag As DataColumn
        
        Private columnTenor As DataColumn
        
        Private columnFIDealer As DataColumn
        
        Private columnInterestRM As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' The last column in ordinal order (position 33, counting from zero), and the last value
        ''' in the array built by the values overload of AddFoCshProposeTrnRow.
        ''' </summary>
        Private columnFoCshProposeAccruedValuation As DataColumn
        
        ''' <summary>
        ''' Each column property returns the field that InitClass sets and InitVars rebinds; after
        ''' Clone, the clone's property returns the clone's own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FIDealerColumn() As DataColumn
            Get
                Return Me.columnFIDealer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InterestRMColumn() As DataColumn
            Get
                Return Me.columnInterestRM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this returns the field as it stands and does no lookup
        ''' of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FoCshProposeAccruedValuationColumn() As DataColumn
            Get
                Return Me.columnFoCshProposeAccruedValuation
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted by Delete, which stay in the
        ''' collection until AcceptChanges runs. Rows dropped by RemoveFoCshProposeTrnRow are not
        ''' counted.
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
        ''' Positional access cast to the typed row. An index outside 0 to Count-1 throws from Rows,
        ''' and the cast works because NewRowFromBuilder makes every row of this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshProposeTrnRow
            Get
                ' Index 0 is the first row in collection order, which is neither key order nor
                ' date order.
                Return CType(Me.Rows(index),FoCshProposeTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire only from the OnRow overrides below, each after the base
        ''' event. Each carries the row and the DataRowAction of the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshProposeTrnRowChanging As FoCshProposeTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshProposeTrnRowChanged As FoCshProposeTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshProposeTrnRowDeleting As FoCshProposeTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCshProposeTrnRowDeleted As FoCshProposeTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made by NewFoCshProposeTrnRow. Rows.Add throws if the row already belongs
        ''' to a table, if a required column is null, or if its qCshTrnID duplicates one already
        ''' present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call. Parameters follow the column order set in
        ''' InitClass, and every column is required, so there is no way to leave one out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFoCshProposeTrnRow( _
                    ByVal qCshTrnID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal Rate As Double,  _
                    ByVal MaturityPrinciple As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal SettCurrency As String,  _
                    ByVal LiquidityProceed As Decimal,  _
                    ByVal Proceed As Decimal,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qCshType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal SourceBankAccNo As String,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal Uploaded As String,  _
                    ByVal ErrDesc As String,  _
                    ByVal RolloverFlag As Integer,  _
                    ByVal Tenor As Integer,  _
                    ByVal FIDealer As String,  _
                    ByVal InterestRM As Decimal,  _
                    ByVal qMasterID As String,  _
                    ByVal Remarks As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal FoCshProposeAccruedValuation As Integer) As FoCshProposeTrnRow
            ' The row is made by this table, so it has this schema and casts to the typed row
            ' class.
            Dim rowFoCshProposeTrnRow As FoCshProposeTrnRow = CType(Me.NewRow,FoCshProposeTrnRow)
            ' Values are matched by position, not by name. If InitClass adds, drops or reorders a
            ' column, this array must change the same way, or a value will land in the wrong
            ' column, or convert into it without warning under Option Strict Off.
            Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, RolloverFlag, Tenor, FIDealer, InterestRM, qMasterID, Remarks, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FoCshProposeAccruedValuation}
            ' Setting ItemArray applies MaxLength while the row is still detached; for example, a
            ' qTrnCode of "ABC" (three characters against a limit of 2) throws here, before the
            ' row is added.
            rowFoCshProposeTrnRow.ItemArray = columnValuesArray
            ' Key and non-null checks happen on this Add; if it throws, the row stays detached and
            ' the table does not change.
            Me.Rows.Add(rowFoCshProposeTrnRow)
            Return rowFoCshProposeTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up by primary key. It returns Nothing when no row has that qCshTrnID, so callers
        ''' must test the result before using it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshProposeTrnRow
            ' Rows.Find needs the table's primary key, which the unique constraint in InitClass
            ' sets; the single-element array matches that one-column key.
            Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshProposeTrnRow)
        End Function
        
        ''' <summary>
        ''' A schema copy with no rows. InitVars runs so the clone's column fields point at the
        ''' clone's own columns, not at this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the new table through CreateInstance, so the cast to this
            ' class holds.
            Dim cln As FoCshProposeTrnDataTable = CType(MyBase.Clone,FoCshProposeTrnDataTable)
            ' Without this call, the clone's column properties would not return the clone's
            ' columns, and code that compares or indexes by them would not find them in the clone.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy use this to get a new table of the same class; returning a plain
        ''' DataTable here would make the cast in Clone fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FoCshProposeTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name from the columns already in the collection. It must
        ''' run after the columns exist; a name with no matching column gives Nothing for that
        ''' field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each string here must match the name given in InitClass exactly, or that field stays
            ' unbound.
            Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnLiquidityProceed = MyBase.Columns("LiquidityProceed")
            Me.columnProceed = MyBase.Columns("Proceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqCshType = MyBase.Columns("qCshType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
            Me.columnTenor = MyBase.Columns("Tenor")
            Me.columnFIDealer = MyBase.Columns("FIDealer")
            Me.columnInterestRM = MyBase.Columns("InterestRM")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFoCshProposeAccruedValuation = MyBase.Columns("FoCshProposeAccruedValuation")
        End Sub
        
        ''' <summary>
        ''' Builds the schema: it adds the 34 columns in the order that ItemArray follows, then sets
        ''' the key, the non-null rule and the length limits. Every column ends with AllowDBNull
        ''' false, so a row missing any value is rejected when it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in declaration order, and each one's position here becomes its
            ' ordinal in ItemArray.
            Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshTrnID)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnMaturityPrinciple = New DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityPrinciple)
            Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaceValue)
            Me.columnCost = New DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnLiquidityProceed = New DataColumn("LiquidityProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidityProceed)
            Me.columnProceed = New DataColumn("Proceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProceed)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnSourceBankAccNo = New DataColumn("SourceBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBankAccNo)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianCode)
            Me.columnCustodianFee = New DataColumn("CustodianFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFee)
            Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnFIDealer = New DataColumn("FIDealer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDealer)
            Me.columnInterestRM = New DataColumn("InterestRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestRM)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Integer column added last, so it is the last entry in the values array.
            Me.columnFoCshProposeAccruedValuation = New DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
            ' The last argument, True, makes this constraint the table's primary key, which
            ' FindByqCshTrnID depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
            ' The key column refuses nulls, and Unique on the next line matches the constraint
            ' above.
            Me.columnqCshTrnID.AllowDBNull = false
            Me.columnqCshTrnID.Unique = true
            ' Limits are in characters; a string longer than the limit throws when it is assigned
            ' to the column.
            Me.columnqCshTrnID.MaxLength = 19
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            ' Two-character limit: "AB" is accepted and "ABC" throws.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnRate.AllowDBNull = false
            Me.columnMaturityPrinciple.AllowDBNull = false
            Me.columnFaceValue.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnSettCurrency.AllowDBNull = false
            ' SettCurrency and, below, qCshType allow at most three characters.
            Me.columnSettCurrency.MaxLength = 3
            Me.columnLiquidityProceed.AllowDBNull = false
            Me.columnProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqCshType.AllowDBNull = false
            Me.columnqCshType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnSourceBankAccNo.AllowDBNull = false
            Me.columnSourceBankAccNo.MaxLength = 50
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnCustodianCode.AllowDBNull = false
            Me.columnCustodianCode.MaxLength = 20
            Me.columnCustodianFee.AllowDBNull = false
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 1
            Me.columnErrDesc.AllowDBNull = false
            ' Integer.MaxValue: in effect no length limit, and the same holds for Remarks below.
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnRolloverFlag.AllowDBNull = false
            Me.columnTenor.AllowDBNull = false
            Me.columnFIDealer.AllowDBNull = false
            Me.columnFIDealer.MaxLength = 50
            Me.columnInterestRM.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnFoCshProposeAccruedValuation.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not counted or searchable until
        ''' it is passed to AddFoCshProposeTrnRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoCshProposeTrnRow() As FoCshProposeTrnRow
            Return CType(Me.NewRow,FoCshProposeTrnRow)
        End Function
        
        ''' <summary>
        ''' NewRow and row loading both come here, which is why every row in this table can be cast
        ''' to the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoCshProposeTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it needs the row
        ''' type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoCshProposeTrnRow)
        End Function
        
        ''' <summary>
        ''' The base OnRowChanged runs first, so untyped RowChanged handlers see a change before
        ''' typed ones do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the backing delegate so that, with no subscriber, no event argument object is
            ' created.
            If (Not (Me.FoCshProposeTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowChanged(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so an exception from a typed handler stops the
        ''' change, as it would from the base event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoCshProposeTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowChanging(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is deleted; the row is then in the Deleted state, and reading its
        ''' current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoCshProposeTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowDeleted(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion while the row's values can still be read; the typed event follows
        ''' the base event here too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoCshProposeTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoCshProposeTrnRowDeleting(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it Deleted, so no pending deletion
        ''' is left for a later save. Deleting and changed events still fire through the overrides
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
