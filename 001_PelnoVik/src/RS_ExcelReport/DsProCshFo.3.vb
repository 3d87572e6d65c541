' Defines the strongly typed table of proposed cash transaction rows held by the DsProCshFo
' dataset. InitClass builds 34 columns, none of which accepts DBNull, sets length limits on the
' string columns and makes qCshTrnID the primary key through a unique constraint. Each column is
' cached in a field so the ...Column properties return it without a name lookup, and InitVars
' re-reads those fields by name from the Columns collection, which Clone relies on. Rows enter
' through AddFoCshProposeTrnRow, whose positional value array must follow the column order of
' InitClass, and are found by key with FindByqCshTrnID. The four row events of the base DataTable
' are raised again as typed events that carry FoCshProposeTrnRow instances.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCshProposeTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshProposeTrnRow)
            
            ''' <summary>
            ''' Returns the cached Integer column created in InitClass and re-bound by InitVars; the
            ''' column does not allow DBNull, so every row needs a tenor before it can be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 50 characters that does not allow DBNull; a 51-character
            ''' dealer value is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFIDealer
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column that does not allow DBNull; like the other column properties, it
            ''' hands back the cached field rather than looking the column up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInterestRM
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 26 characters that does not allow DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' String column whose MaxLength is Integer.MaxValue, so in practice only the rule
            ''' against DBNull limits what a row can store here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' Date column that does not allow DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 20 characters that does not allow DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Date column that does not allow DBNull; it is distinct from DealerKeyInDate, and
            ''' each needs its own value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' String column capped at 20 characters that does not allow DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column that does not allow DBNull; it is the last column, so its value is
            ''' the final entry, index 33, of the array built in AddFoCshProposeTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshProposeAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFoCshProposeAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted. Browsable(false) keeps the property out of designer property grids.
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
            ''' Default indexer: table(0) returns the first row cast to the typed row. An index
            ''' outside 0 to Count - 1 throws from the underlying Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshProposeTrnRow
                Get
                    Return CType(Me.Rows(index),FoCshProposeTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, raised from OnRowChanging after the base handlers
            ''' have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowChanging As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised from OnRowChanged once the change has been
            ''' applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowChanged As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised from OnRowDeleting before a row is deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowDeleting As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised from OnRowDeleted after a row is deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshProposeTrnRowDeleted As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally one from NewFoCshProposeTrnRow. Rows.Add
            ''' throws if the row belongs to another table, if any column still holds DBNull, or if
            ''' its qCshTrnID is already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column. Values are placed by position,
            ''' so this parameter list and the array below must keep the column order of InitClass.
            ''' If a column is inserted there without updating both, every later value shifts into
            ''' the wrong column or fails the type conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                Dim rowFoCshProposeTrnRow As FoCshProposeTrnRow = CType(Me.NewRow,FoCshProposeTrnRow)
                ' Holds 34 values, one per column, in InitClass order: qCshTrnID is at index 0,
                ' Tenor at index 24 and FoCshProposeAccruedValuation at index 33.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, RolloverFlag, Tenor, FIDealer, InterestRM, qMasterID, Remarks, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FoCshProposeAccruedValuation}
                ' A string longer than its column's MaxLength, for example a three-character
                ' Uploaded value where one character is allowed, or a Nothing string in a column
                ' that does not allow DBNull, makes this assignment or the Add below throw. In
                ' either case no row reaches the table.
                rowFoCshProposeTrnRow.ItemArray = columnValuesArray
                ' Add enforces the qCshTrnID primary key: a second row with an existing ID throws
                ' a ConstraintException and leaves the table unchanged.
                Me.Rows.Add(rowFoCshProposeTrnRow)
                ' The returned row is attached to the table and stays in the Added state until
                ' AcceptChanges is called.
                Return rowFoCshProposeTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that the constraint in InitClass sets, and returns
            ''' Nothing when no row has that ID. Without that key, Rows.Find would throw
            ''' MissingPrimaryKeyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshProposeTrnRow
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshProposeTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoCshProposeTrnDataTable = CType(MyBase.Clone,FoCshProposeTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCshProposeTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression, mapped as an XML element and added
                ' before the next, so its position in Columns follows this sequence.
                Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnMaturityPrinciple = New Global.System.Data.DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityPrinciple)
                Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnLiquidityProceed = New Global.System.Data.DataColumn("LiquidityProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquidityProceed)
                Me.columnProceed = New Global.System.Data.DataColumn("Proceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProceed)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqCshType = New Global.System.Data.DataColumn("qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSourceBankAccNo = New Global.System.Data.DataColumn("SourceBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankAccNo)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFoCshProposeAccruedValuation = New Global.System.Data.DataColumn("FoCshProposeAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
                ' The final True makes qCshTrnID the table's primary key, which FindByqCshTrnID
                ' needs. Adding a row whose ID is already present therefore throws
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCshTrnID}, true))
                ' From here on, every column is set not to allow DBNull, so a row that lacks any
                ' value cannot be added.
                Me.columnqCshTrnID.AllowDBNull = false
                Me.columnqCshTrnID.Unique = true
                ' The key is limited to 19 characters; a longer ID is rejected before uniqueness
                ' is considered.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows at most two characters; a value such as "ABC" is rejected.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.AllowDBNull = false
                Me.columnMaturityPrinciple.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency takes at most three characters, as does qCshType below.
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
                ' Uploaded holds exactly one character at most, so a value like "Y" fits while
                ' "YES" does not.
                Me.columnUploaded.MaxLength = 1
                Me.columnErrDesc.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so ErrDesc, like Remarks below, has no practical
                ' length limit. Because DBNull is not allowed, a row with no error text still
                ' needs a value here, such as an empty string.
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnRolloverFlag.AllowDBNull = false
                Me.columnTenor.AllowDBNull = false
                Me.columnFIDealer.AllowDBNull = false
                Me.columnFIDealer.MaxLength = 50
                Me.columnInterestRM.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 26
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshProposeTrnRow() As FoCshProposeTrnRow
                Return CType(Me.NewRow,FoCshProposeTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoCshProposeTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoCshProposeTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCshProposeTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowChanged(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshProposeTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowChanging(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshProposeTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowDeleted(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshProposeTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowDeleting(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
