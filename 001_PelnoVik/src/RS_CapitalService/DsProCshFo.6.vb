' Holds the rows of the nested FoCshProposeTrnDataTable in the DsProCshFo DataSet: a typed table
' of 34 columns, every one non-nullable, with qCshTrnID as a unique primary key and length limits
' on most string columns. InitClass builds the columns and keeps each in a field. The column
' properties return those fields, and Clone calls InitVars to point them at the copy's own
' columns. Rows are made through NewRow, which the base class routes to NewRowFromBuilder, so
' every row is a FoCshProposeTrnRow and the casts in Item, FindByqCshTrnID and the event overrides
' hold. The four row-event overrides forward each base row event to a matching typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class FoCshProposeTrnDataTable
            Inherits TypedTableBase(Of FoCshProposeTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base RowChanging event, carrying the row already
            ''' cast to FoCshProposeTrnRow plus its DataRowAction. Handlers run before the proposed
            ''' change is committed, so an exception thrown by a handler reaches the caller and the
            ''' change does not go through.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public  Event FoCshProposeTrnRowChanging As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once a change has been applied. This covers adds, edits,
            ''' commits and rollbacks alike; the Action passed with the event tells which one
            ''' happened.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public  Event FoCshProposeTrnRowChanged As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, so handlers
            ''' can still read its fields before it enters the Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public  Event FoCshProposeTrnRowDeleting As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked Deleted. Reading the current
            ''' version of its fields in a handler throws DeletedRowInaccessibleException, so
            ''' handlers must read the Original version instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public  Event FoCshProposeTrnRowDeleted As FoCshProposeTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Each column property returns the field filled by InitClass, or by InitVars on a
            ''' clone. The DataColumn belongs to this table instance only, so using a column taken
            ''' from one table to index a row of another table, including a clone, throws
            ''' ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As DataColumn
                Get
                    Return Me.columnFIDealer
                End Get
            End Property
            
            ''' <summary>
            ''' InterestRM is a Decimal column, unlike Rate and ExchgRateSF, which are Double, so
            ''' values read through it keep exact decimal digits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As DataColumn
                Get
                    Return Me.columnInterestRM
                End Get
            End Property
            
            ''' <summary>
            ''' qMasterID allows up to 100 characters. Unlike qCshTrnID it carries no uniqueness
            ''' rule, so several rows may share one value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks has no practical length cap, but it may not be DBNull, so every row needs a
            ''' string value here, even an empty one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate and KeyInDate are separate DateTime columns, and both are
            ''' non-nullable, so both need a date before a row can be added.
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
            ''' FoCshProposeAccruedValuation holds an Int32 and, like every other column, rejects
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshProposeAccruedValuationColumn() As DataColumn
                Get
                    Return Me.columnFoCshProposeAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count still counts rows in the Deleted state until AcceptChanges removes them,
            ''' so this can be larger than the number of live rows. Browsable(false) hides the
            ''' property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The default property lets callers write table(i). The index is zero-based, and an
            ''' index outside 0 to Count - 1 throws IndexOutOfRangeException. The CType succeeds
            ''' because every row of this table comes from NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshProposeTrnRow
                Get
                    Return CType(Me.Rows(index),FoCshProposeTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row made by NewFoCshProposeTrnRow. Rows.Add validates it at this point: any
            ''' column left DBNull raises NoNullAllowedException, and a qCshTrnID already in the
            ''' table raises ConstraintException. A row that belongs to another table, or one
            ''' already added, is rejected with ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from 34 values, one per column. The parameters
            ''' must stay in the same order in which InitClass adds the columns, because ItemArray
            ''' assigns values by position.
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
                ' NewRow returns a detached typed row with every column DBNull. It is filled
                ' before it is attached, so Rows.Add sees all 34 values at once.
                Dim rowFoCshProposeTrnRow As FoCshProposeTrnRow = CType(Me.NewRow,FoCshProposeTrnRow)
                ' The array order must match InitClass. For example, element 4 (Rate, a Double)
                ' lands in column index 4, the fifth column InitClass creates. Swapping two
                ' parameters of the same type, such as TradeDate and ValueDate, would store values
                ' in the wrong columns without any error.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, qStockCode, qTrnCode, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, RolloverFlag, Tenor, FIDealer, InterestRM, qMasterID, Remarks, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FoCshProposeAccruedValuation}
                ' Assigning ItemArray converts each element to its column's DataType. An element
                ' that cannot be converted makes the assignment throw before the row is added.
                rowFoCshProposeTrnRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the primary key and the non-null rules, so a duplicate
                ' qCshTrnID throws ConstraintException and the row stays detached. On success, the
                ' same typed reference is returned to the caller.
                Me.Rows.Add(rowFoCshProposeTrnRow)
                Return rowFoCshProposeTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key set in InitClass. Rows.Find returns Nothing when
            ''' no row matches, so callers must test the result. The comparison follows the table's
            ''' CaseSensitive setting, which is False unless changed, so IDs differing only in
            ''' letter case find the same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshProposeTrnRow
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshProposeTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema without the data. The base Clone creates the copy through
            ''' CreateInstance, which is why the CType succeeds. InitVars then looks up each column
            ''' by name in the copy, so the copy's column properties return the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FoCshProposeTrnDataTable = CType(MyBase.Clone,FoCshProposeTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so base cloning produces a FoCshProposeTrnDataTable rather than a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoCshProposeTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads each column field by name from Columns; Clone calls it after the schema is
            ''' copied. The DataColumnCollection indexer returns Nothing for an unknown name, so a
            ''' column renamed in InitClass must be renamed here too, or its property will return
            ''' Nothing.
            ''' </summary>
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
            
            ''' <summary>
            ''' Adds the 34 columns in the same order the ItemArray in AddFoCshProposeTrnRow
            ''' follows, storing each in the field its property returns. It then makes qCshTrnID the
            ''' primary key and sets the null and length rules for every column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element in the
                ' DataSet's XML. The Nothing argument gives the column no expression, so each
                ' value is stored rather than computed.
                Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate, and later ExchgRateSF, use Double, while the money amounts use Decimal.
                ' Rate values can therefore show binary rounding (0.1 is not held exactly),
                ' whereas Decimal columns such as Cost keep exact digits.
                Me.columnRate = New DataColumn("Rate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnMaturityPrinciple = New DataColumn("MaturityPrinciple", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityPrinciple)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnCost = New DataColumn("Cost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnLiquidityProceed = New DataColumn("LiquidityProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiquidityProceed)
                Me.columnProceed = New DataColumn("Proceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProceed)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqCshType = New DataColumn("qCshType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSourceBankAccNo = New DataColumn("SourceBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankAccNo)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustodianFee = New DataColumn("CustodianFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New DataColumn("ErrDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                ' RolloverFlag is an Int32 column rather than Boolean, so the column itself limits
                ' it only to the Int32 range.
                Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New DataColumn("Tenor", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New DataColumn("FIDealer", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New DataColumn("InterestRM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFoCshProposeAccruedValuation = New DataColumn("FoCshProposeAccruedValuation", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshProposeAccruedValuation)
                ' The third argument, True, creates Constraint1 as the primary key, which sets
                ' PrimaryKey to qCshTrnID. That is what lets Rows.Find in FindByqCshTrnID work,
                ' and it makes adding a duplicate ID fail with ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCshTrnID}, true))
                ' The key column is required, unique and at most 19 characters. For example, a
                ' 19-character ID fits, while a 20-character one is rejected when it is stored.
                Me.columnqCshTrnID.AllowDBNull = false
                Me.columnqCshTrnID.Unique = true
                Me.columnqCshTrnID.MaxLength = 19
                ' From here on every column gets AllowDBNull False, so each of the 34 columns
                ' needs a value before a row can be added. MaxLength is set only on string columns
                ' and limits the number of characters stored.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows two characters, so a three-character code is rejected.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.AllowDBNull = false
                Me.columnMaturityPrinciple.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency and, below, qCshType allow three characters, so a four-character
                ' value is rejected.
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
                ' Uploaded allows a single character, so a one-character value fits and anything
                ' longer is rejected.
                Me.columnUploaded.MaxLength = 1
                Me.columnErrDesc.AllowDBNull = false
                ' Integer.MaxValue as MaxLength leaves ErrDesc effectively unbounded. It still
                ' cannot be DBNull, so a row with nothing to report here needs a string value,
                ' even an empty one.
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
            ''' Returns a detached row with every column DBNull, since no column has a default value
            ''' set. It must be filled completely before AddFoCshProposeTrnRow, or Rows.Add throws
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshProposeTrnRow() As FoCshProposeTrnRow
                Return CType(Me.NewRow,FoCshProposeTrnRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to build every row, so rows from NewRow,
            ''' NewFoCshProposeTrnRow and the value-list Add overload are all FoCshProposeTrnRow
            ''' instances.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoCshProposeTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it, for example, when
            ''' it allocates arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoCshProposeTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain RowChanged event run before
                ' the typed one. The check on VB's hidden delegate field skips building the event
                ' object when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoCshProposeTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowChanged(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for RowChanging. Because this runs before the change is committed,
                ' an exception from any handler, base or typed, stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshProposeTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowChanging(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The unchecked CType of e.Row holds because this table creates only
                ' FoCshProposeTrnRow rows through NewRowFromBuilder.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshProposeTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowDeleted(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs while the row is still readable, so typed Deleting handlers see its current
                ' values, which Deleted handlers can no longer read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshProposeTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshProposeTrnRowDeleting(Me, New FoCshProposeTrnRowChangeEvent(CType(e.Row,FoCshProposeTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshProposeTrnRow(ByVal row As FoCshProposeTrnRow)
                ' Rows.Remove detaches the row at once, which is the same as calling Delete and
                ' then AcceptChanges on that row. No Deleted row is left behind for a data adapter
                ' to send as a delete, so the row's own Delete method is the one to call when the
                ' removal must reach the database.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
