' Defines part of a typed ADO.NET table of cash position transaction history rows that live inside
' the DsProCshFo dataset. InitClass builds the 38 columns in a fixed order, sets a composite
' primary key on HistoryDate plus qCshTrnID, and makes every column non-nullable, several with
' length limits. InitVars re-reads the column fields by name after the column objects change, as
' Clone does. Rows are created through NewRowFromBuilder so they are always the typed row class,
' and the overridden row events forward each change or delete to matching typed events. Option
' Strict Off lets the file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCshPositionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnHstRow)
            
            ''' <summary>
            ''' Returns the cached FIDealer column, a required String of at most 50 characters; like
            ''' the other column properties it reads the field set by InitClass or InitVars, so it
            ''' is Nothing until one of those has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is bound once at setup, so callers get the same DataColumn object
                    ' each time instead of a lookup by name.
                    Return Me.columnFIDealer
                End Get
            End Property
            
            ''' <summary>
            ''' InterestRM is a required Decimal column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading the cached field avoids a string lookup into Columns on every
                    ' access.
                    Return Me.columnInterestRM
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks is a required String whose MaxLength is Integer.MaxValue, so there is no
            ''' practical length limit; because nulls are refused, an empty string must stand in for
            ''' "no remarks".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' FoCshAccruedValuation is stored as a required Integer, not a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFoCshAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate is a required Date, so every row must carry one even when it is not
            ''' otherwise known.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInBy is a required String of at most 20 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is a required Date column, kept separate from DealerKeyInDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is a required String of at most 20 characters, the same limit as
            ''' DealerKeyInBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids; the value counts rows in
            ''' the collection, including rows marked Deleted but not yet accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Reads Rows.Count directly, so the figure is zero for an empty table and
                    ' never cached.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) yields a typed row; the index is zero based and an out
            ''' of range value throws from the row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshPositionTrnHstRow
                Get
                    ' The cast cannot fail for rows made by this table, because NewRowFromBuilder
                    ' always builds the typed row class.
                    Return CType(Me.Rows(index),FoCshPositionTrnHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row made by NewFoCshPositionTrnHstRow; every column must already hold a
            ''' value, because all columns refuse DBNull and adding a row with an unset column
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshPositionTrnHstRow(ByVal row As FoCshPositionTrnHstRow)
                ' Adding also checks the primary key, so a second row with the same HistoryDate
                ' and qCshTrnID throws a ConstraintException, and a row that already belongs to a
                ' table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; the parameters follow the column order set
            ''' up in InitClass exactly, which is what lets the values be assigned positionally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCshPositionTrnHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qCshTrnID As String,  _
                        ByVal SettleGroup As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qTranMethod As Short,  _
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
                        ByVal OmgeoFlag As String,  _
                        ByVal ErrDesc As String,  _
                        ByVal qOrderBreachID As String,  _
                        ByVal RolloverFlag As Integer,  _
                        ByVal Tenor As Integer,  _
                        ByVal FIDealer As String,  _
                        ByVal InterestRM As Decimal,  _
                        ByVal Remarks As String,  _
                        ByVal FoCshAccruedValuation As Integer,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As FoCshPositionTrnHstRow
                ' NewRow goes through NewRowFromBuilder, so the result is the typed row and the
                ' row stays detached until added below.
                Dim rowFoCshPositionTrnHstRow As FoCshPositionTrnHstRow = CType(Me.NewRow,FoCshPositionTrnHstRow)
                ' The array holds 38 values in column ordinal order; moving a column in InitClass
                ' without moving its value here would put data in the wrong column or fail type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qCshTrnID, SettleGroup, qStockCode, qTrnCode, qTranMethod, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, OmgeoFlag, ErrDesc, qOrderBreachID, RolloverFlag, Tenor, FIDealer, InterestRM, Remarks, FoCshAccruedValuation, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' string over its MaxLength, such as a three-character qTrnCode against the limit
                ' of 2, throws here before the row is added.
                rowFoCshPositionTrnHstRow.ItemArray = columnValuesArray
                ' The key and null checks run at this point, so a duplicate HistoryDate and
                ' qCshTrnID pair throws and nothing is added.
                Me.Rows.Add(rowFoCshPositionTrnHstRow)
                ' The returned row is the one now attached to the table, so changes to it go
                ' through the row events below.
                Return rowFoCshPositionTrnHstRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its composite primary key and returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDateqCshTrnID(ByVal HistoryDate As Date, ByVal qCshTrnID As String) As FoCshPositionTrnHstRow
                ' Rows.Find needs the primary key set by the UniqueConstraint in InitClass, and
                ' the key values must come in that order, HistoryDate then qCshTrnID; dates match
                ' on the full Date value, so a time part on either side stops a match.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qCshTrnID}),FoCshPositionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema and constraints but not the rows, and returns a table of this
            ''' typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, which is why the
                ' cast to the typed table holds.
                Dim cln As FoCshPositionTrnHstDataTable = CType(MyBase.Clone,FoCshPositionTrnHstDataTable)
                ' Rebinds the clone's column fields to the clone's own columns by name, so its
                ' typed column properties do not refer to column objects from this table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a fresh instance, such as in Clone, so the
            ''' copy stays the typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns an empty table of this class; the base class then fills in the schema.
                Return New FoCshPositionTrnHstDataTable()
            End Function
            
            ''' <summary>
            ''' Points every column field at the column of the same name in the current Columns
            ''' collection; it must run whenever the column objects are replaced, as in Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name that is not in the collection gives Nothing, and the matching typed
                ' column property then returns Nothing instead of throwing.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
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
                Me.columnOmgeoFlag = MyBase.Columns("OmgeoFlag")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
                Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnFIDealer = MyBase.Columns("FIDealer")
                Me.columnInterestRM = MyBase.Columns("InterestRM")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnFoCshAccruedValuation = MyBase.Columns("FoCshAccruedValuation")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the schema: each column is added in order, which fixes the ordinals that
            ''' ItemArray in AddFoCshPositionTrnHstRow relies on, then the primary key and
            ''' per-column rules are applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element means the column is written and read as a child element when
                ' the dataset goes through XML.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' The second part of the primary key; together with HistoryDate it identifies one
                ' row.
                Me.columnqCshTrnID = New Global.System.Data.DataColumn("qCshTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' qTranMethod is a Short, so values must fit in the 16-bit range or the assignment
                ' fails conversion.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate uses Double rather than Decimal, so it can hold values that are not exact
                ' in decimal.
                Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                ' The money amounts from here on use Decimal so that they keep exact decimal
                ' digits.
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
                ' ExchgRateSF is a Double, like Rate.
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustodianFee = New Global.System.Data.DataColumn("CustodianFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFee)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnOmgeoFlag = New Global.System.Data.DataColumn("OmgeoFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOmgeoFlag)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                ' RolloverFlag is kept as an Integer, not a Boolean, so any integer value is
                ' accepted.
                Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New Global.System.Data.DataColumn("FIDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New Global.System.Data.DataColumn("InterestRM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' FoCshAccruedValuation is an Integer column; fractional values are not stored
                ' here.
                Me.columnFoCshAccruedValuation = New Global.System.Data.DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key, which both blocks
                ' duplicate HistoryDate and qCshTrnID pairs and enables Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHistoryDate, Me.columnqCshTrnID}, true))
                ' Each column from here on is set to refuse DBNull, so every row must set all 38
                ' columns before it can be added.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqCshTrnID.AllowDBNull = false
                ' MaxLength applies only to string columns; a qCshTrnID of 20 characters throws
                ' when it is assigned.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows at most two characters.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.AllowDBNull = false
                Me.columnMaturityPrinciple.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
                Me.columnCost.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency allows at most three characters.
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
                ' Uploaded holds at most a single character.
                Me.columnUploaded.MaxLength = 1
                Me.columnOmgeoFlag.AllowDBNull = false
                Me.columnOmgeoFlag.MaxLength = 2
                Me.columnErrDesc.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so ErrDesc has no practical length limit but
                ' still may not be null.
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnqOrderBreachID.AllowDBNull = false
                ' qOrderBreachID has the same 19-character limit as qCshTrnID.
                Me.columnqOrderBreachID.MaxLength = 19
                Me.columnRolloverFlag.AllowDBNull = false
                Me.columnTenor.AllowDBNull = false
                Me.columnFIDealer.AllowDBNull = false
                Me.columnFIDealer.MaxLength = 50
                Me.columnInterestRM.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnFoCshAccruedValuation.AllowDBNull = false
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with no values set; fill every column before passing it
            ''' to AddFoCshPositionTrnHstRow, or the add will throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCshPositionTrnHstRow() As FoCshPositionTrnHstRow
                ' The cast is sound because NewRow always goes through NewRowFromBuilder.
                Return CType(Me.NewRow,FoCshPositionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this override, which is how each row in this table becomes a
            ''' FoCshPositionTrnHstRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder ties the new row to this table's column set.
                Return New FoCshPositionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type, which it uses when it creates typed row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must stay in step with NewRowFromBuilder so that the row type reported and the
                ' row type built agree.
                Return GetType(FoCshPositionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is committed; the base call comes first so untyped
            ''' RowChanged handlers still fire before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Skipping this call would silence every handler of the base RowChanged event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when it has a handler, so no event arguments are
                ' allocated when nobody listens.
                If (Not (Me.FoCshPositionTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoCshPositionTrnHstRowChanged(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; an exception from a handler here travels back out
            ''' of the call that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanging event fires first, then the typed event with the same row
                ' and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoCshPositionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoCshPositionTrnHstRowChanging(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is marked Deleted; at this point its current values can no longer
            ''' be read, only its original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowDeleted event before the typed event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoCshPositionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCshPositionTrnHstRowDeleted(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowDeleting event fires first, and the typed event wraps the same row
                ' and action.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCshPositionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCshPositionTrnHstRowDeleting(Me, New FoCshPositionTrnHstRowChangeEvent(CType(e.Row,FoCshPositionTrnHstRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
