' Holds the strongly typed table of cash proposal transaction rows: InitClass builds 34 typed
' columns, marks every one of them non-null, caps string lengths, and makes qCshTrnID a unique
' primary key. InitVars re-reads the cached column fields by name from the Columns collection, and
' Clone relies on it for the copy. The column accessors, Item, Count and the find, add and remove
' helpers all work through those fields and the base Rows collection. The overridden row-event
' hooks let the base DataTable events fire first, then re-raise each one with the row cast to
' FoCshProposeTrnRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class FoCshProposeTrnDataTable
            Inherits TypedTableBase(Of FoCshProposeTrnRow)
            
            ''' <summary>
            ''' Each column accessor only returns the DataColumn field last assigned by InitClass or
            ''' InitVars. A field InitVars could not find by name comes back as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As DataColumn
                Get
                    ' Use the returned DataColumn to index a row or to build filters rather than
                    ' repeating the column name as a string, so the lookup keeps following the
                    ' name InitClass used.
                    Return Me.columnTenor
                End Get
            End Property
            
            ''' <summary>
            ''' FIDealer is one of the non-null string columns, capped at 50 characters by
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As DataColumn
                Get
                    Return Me.columnFIDealer
                End Get
            End Property
            
            ''' <summary>
            ''' InterestRM is typed Decimal, so amounts keep exact decimal digits rather than the
            ''' binary rounding that the Double columns Rate and ExchgRateSF carry.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As DataColumn
                Get
                    Return Me.columnInterestRM
                End Get
            End Property
            
            ''' <summary>
            ''' qMasterID is a required string of at most 100 characters. Nothing in this table
            ''' makes it unique, so several rows may share one value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks has MaxLength set to Integer.MaxValue in InitClass, which in practice means
            ''' no length limit, but it still rejects DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate and KeyInDate are both Date columns that InitClass marks non-null,
            ''' so a row cannot be added with either left empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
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
            
            ''' <summary>
            ''' FoCshProposeAccruedValuation is the last column created in InitClass and therefore
            ''' sits at index 33 of the ItemArray that AddFoCshProposeTrnRow builds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshProposeAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnFoCshProposeAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this property out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also includes rows marked Deleted that are still waiting for
                    ' AcceptChanges. With five rows and one deleted, this returns 5 until
                    ' AcceptChanges runs, and 4 after.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer by position. An index outside 0 to Count-1 throws from the base Rows
            ''' collection instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshProposeTrnRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row this table
                    ' creates a FoCshProposeTrnRow.
                    Return CType(Me.Rows(index),FoCshProposeTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, each time just
            ''' after the matching untyped DataTable event has gone to its handlers.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowChanging As FoCshProposeTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowChanged As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires before the row's state changes and Deleted fires after. A handler
            ''' that throws during a changing or deleting event stops the change from going ahead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowDeleting As FoCshProposeTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowDeleted As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made by NewFoCshProposeTrnRow and then filled in. Rows.Add
            ''' checks the non-null and unique rules, so an empty required field or a repeated
            ''' qCshTrnID throws and the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. The parameters must stay in the same
            ''' order as the columns created in InitClass, because they are copied by position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow creates a detached row that already has this table's schema. It only
                ' becomes part of the table at the Rows.Add below.
                Dim rowFoCshProposeTrnRow As FoCshProposeTrnRow = CType(Me.NewRow,FoCshProposeTrnRow)
                ' The array index is the column ordinal: qCshTrnID is 0, Rate is 4, Tenor is 24
                ' and FoCshProposeAccruedValuation is 33. Adding, removing or reordering a column
                ' in InitClass without changing this list shifts every later value into the wrong
                ' column.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, RolloverFlag, Tenor, FIDealer, InterestRM, qMasterID, Remarks, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FoCshProposeAccruedValuation}
                ' Assigning ItemArray sets every column at once and converts each value to that
                ' column's type. A string longer than its column's MaxLength, for example three
                ' characters in qTrnCode, whose limit is 2, is rejected here.
                rowFoCshProposeTrnRow.ItemArray = columnValuesArray
                ' Constraints are checked here. A second call with a qCshTrnID already in the
                ' table throws a ConstraintException and leaves the table with only the first row.
                Me.Rows.Add(rowFoCshProposeTrnRow)
                Return rowFoCshProposeTrnRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its primary key, which is the single column qCshTrnID. It returns
            ''' Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshProposeTrnRow
                ' Rows.Find only works because InitClass made qCshTrnID the primary key through
                ' the UniqueConstraint's final True argument. The key is wrapped in a one-element
                ' array to match that one-column key.
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshProposeTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema, meaning columns and constraints but not rows,
                ' into the new table made by CreateInstance.
                Dim cln As FoCshProposeTrnDataTable = CType(MyBase.Clone,FoCshProposeTrnDataTable)
                ' InitVars runs on the copy so that its column accessors return the copy's own
                ' DataColumn objects, which it finds by name in the copy's Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and copy operations call this to get an empty table of this class
                ' rather than a plain DataTable, which is what lets Clone cast the result back.
                Return New FoCshProposeTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created as an XML element with no expression, and is added right
                ' away so that Columns keeps the order in which it is declared. That order is the
                ' ItemArray order used by AddFoCshProposeTrnRow.
                Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate and ExchgRateSF are the only Double columns. Every money-style amount in
                ' the table uses Decimal instead.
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
                ' RolloverFlag, Tenor and FoCshProposeAccruedValuation are typed Integer, so a
                ' Decimal or Double value assigned to them is converted to a whole number.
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
                Me.columnFoCshProposeAccruedValuation = New DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
                ' The final True makes this unique constraint the table's primary key on
                ' qCshTrnID. FindByqCshTrnID depends on that key, and it also rejects duplicate
                ' IDs when a row is added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
                ' From here down, every column in the table is marked non-null. Any row added
                ' through Rows.Add must therefore supply a value for all 34 columns, or it is
                ' refused.
                Me.columnqCshTrnID.AllowDBNull = false
                Me.columnqCshTrnID.Unique = true
                ' String limits count characters. A qCshTrnID can be up to 19 characters, and a
                ' 20-character ID is rejected when it is assigned.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows just two characters, while SettCurrency and qCshType allow three
                ' and Uploaded allows one. Longer values are refused instead of being cut short.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.AllowDBNull = false
                Me.columnMaturityPrinciple.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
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
                ' Integer.MaxValue as MaxLength lifts the length limit on ErrDesc, but an empty
                ' string is still the least it can hold, because DBNull is refused.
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
                ' All constraints are in place at this point, so the rows added afterwards are
                ' checked against them.
                Me.columnFoCshProposeAccruedValuation.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshProposeTrnRow() As FoCshProposeTrnRow
                Return CType(Me.NewRow,FoCshProposeTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a new row, so every row in Rows,
                ' including those that NewRow creates, is a FoCshProposeTrnRow.
                Return New FoCshProposeTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class to use when it builds row arrays, so
                ' those arrays hold FoCshProposeTrnRow elements.
                Return GetType(FoCshProposeTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before the typed FoCshProposeTrnRowChanged handlers.
                MyBase.OnRowChanged(e)
                ' e.Action is passed through unchanged, so typed handlers can tell an add, change,
                ' commit or rollback apart just as untyped handlers can.
                RaiseEvent FoCshProposeTrnRowChanged(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The changing event fires before the new values are stored. A handler that throws
                ' here stops the change from going ahead.
                MyBase.OnRowChanging(e)
                RaiseEvent FoCshProposeTrnRowChanging(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row has been marked Deleted, so reading its current values in
                ' a handler throws. A handler can still read the original values through the row's
                ' versioned accessors.
                RaiseEvent FoCshProposeTrnRowDeleted(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The deleting event fires while the row still holds its values, so this is the
                ' last point at which handlers can read them without asking for a row version.
                RaiseEvent FoCshProposeTrnRowDeleting(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
