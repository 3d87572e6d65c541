' A partial piece of a typed DataSet's nested table for cash position transaction rows. It offers
' cached DataColumn accessors, a live row count, a typed indexer, typed row events, two ways to
' add rows, a primary-key lookup, and overrides that keep cloning typed. Every column accessor
' returns a field that InitVars fills by looking up each column by name in the table's Columns
' collection. Until InitVars has run against a table that holds those columns, the accessors
' return Nothing. Clone depends on CreateInstance and InitVars, and the value-list
' AddFoCshPositionTrnRow depends on its array order matching the table's column order.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCshPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnRow)
            
            ''' <summary>
            ''' Returns the field cached by InitVars rather than searching Columns by name on each
            ''' call; it is Nothing if InitVars has not run or no column named "LiquidityProceed"
            ''' existed when it did.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiquidityProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLiquidityProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as the other accessors: a direct field read with no lookup, so a column
            ''' added or replaced after InitVars is not seen here until InitVars runs again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProceed
                End Get
            End Property
            
            ''' <summary>
            ''' The four date accessors here and below point at columns that the value-list
            ''' AddFoCshPositionTrnRow fills from Date parameters at array positions 13 to 16.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            ''' <summary>
            ''' Like every accessor here, a Nothing result means the name lookup in InitVars found
            ''' no matching column, not that the column is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached column as InitVars bound it under this exact name; the accessor
            ''' does no conversion or lookup of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Bound by name in InitVars; the value-list add fills it from array position 19.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSourceBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' Bound in InitVars to the column named "CustodianFee"; the value-list add fills it
            ''' from array position 22, from a Decimal parameter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFee
                End Get
            End Property
            
            ''' <summary>
            ''' The value-list add fills this column and the two after it from String parameters at
            ''' array positions 23, 24 and 25.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OmgeoFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOmgeoFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only access to the cached column; code that needs the column's settings, such
            ''' as AllowDBNull or MaxLength, reads them through this object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RolloverFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRolloverFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Bound by name like the rest; the value-list add passes an Integer into it at array
            ''' position 28.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTenor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFIDealer
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInterestRM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' The value-list add takes this column's value as an Integer parameter at array
            ''' position 32, ahead of the four key-in columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoCshAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFoCshAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' The last four accessors cover the columns at array positions 33 to 36 in the
            ''' value-list add, which are also the last four names bound in InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count on each call, so rows that are marked Deleted but not yet removed
            ''' by AcceptChanges are still counted. Browsable(false) hides it from designer property
            ''' grids.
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
            ''' Default property, so table(i) gives a typed row; an index outside 0 to Count - 1
            ''' throws from the underlying Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshPositionTrnRow
                Get
                    ' The cast is needed because Option Strict On forbids the implicit narrowing
                    ' conversion from DataRow to the typed row.
                    Return CType(Me.Rows(index),FoCshPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events follow the DataTable pattern of a "changing" event before a change
            ''' and a "changed" event after it; handlers share the
            ''' FoCshPositionTrnRowChangeEventHandler signature.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshPositionTrnRowChanging As FoCshPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshPositionTrnRowChanged As FoCshPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The deleting and deleted pair follows the same before-and-after pattern for row
            ''' removal.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshPositionTrnRowDeleting As FoCshPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshPositionTrnRowDeleted As FoCshPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built, normally obtained from this table's NewRow and filled
            ''' field by field. Rows.Add throws if the row already belongs to a table or if it
            ''' breaks a constraint such as a duplicate key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCshPositionTrnRow(ByVal row As FoCshPositionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call and returns the attached row. The
            ''' parameters are declared in the same order as the columns bound in InitVars, 37 in
            ''' all.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCshPositionTrnRow(ByVal qCshTrnID As String, ByVal SettleGroup As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal Rate As Double, ByVal MaturityPrinciple As Decimal, ByVal FaceValue As Decimal, ByVal Cost As Decimal, ByVal SettCurrency As String, ByVal LiquidityProceed As Decimal, ByVal Proceed As Decimal, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal qCshType As String, ByVal qCPCode As String, ByVal SourceBankAccNo As String, ByVal ExchgRateSF As Double, ByVal CustodianCode As String, ByVal CustodianFee As Decimal, ByVal Uploaded As String, ByVal OmgeoFlag As String, ByVal ErrDesc As String, ByVal qOrderBreachID As String, ByVal RolloverFlag As Integer, ByVal Tenor As Integer, ByVal FIDealer As String, ByVal InterestRM As Decimal, ByVal Remarks As String, ByVal FoCshAccruedValuation As Integer, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCshPositionTrnRow
                ' NewRow returns a detached row that already has this table's schema and column
                ' defaults, so nothing is added to Rows until the Add call below.
                Dim rowFoCshPositionTrnRow As FoCshPositionTrnRow = CType(Me.NewRow,FoCshPositionTrnRow)
                ' The array is positional: element n is written to the column at ordinal n. For
                ' example, LiquidityProceed sits at index 11 and lands in the twelfth column, so
                ' reordering the table's columns without reordering this list would write values
                ' into the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qCshTrnID, SettleGroup, qStockCode, qTrnCode, qTranMethod, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, OmgeoFlag, ErrDesc, qOrderBreachID, RolloverFlag, Tenor, FIDealer, InterestRM, Remarks, FoCshAccruedValuation, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
                ' Setting ItemArray writes every element at once and converts each to its column's
                ' type, so a value that cannot be converted throws here, while the row is still
                ' detached.
                rowFoCshPositionTrnRow.ItemArray = columnValuesArray
                ' Attaching the row is where constraints are checked; a row whose primary key
                ' already exists makes Add throw, and the table is left without the new row.
                Me.Rows.Add(rowFoCshPositionTrnRow)
                ' The returned row is live in the table, so later edits to it go through the
                ' normal row-change path.
                Return rowFoCshPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its single-column primary key, using the key index of the Rows
            ''' collection rather than scanning rows. It returns Nothing when no row has that key,
            ''' for example FindByqCshTrnID("X") on a table without such a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As FoCshPositionTrnRow
                ' The one-element object array must match a primary key of exactly one column;
                ' Rows.Find throws if the table has no primary key defined.
                Return CType(Me.Rows.Find(New Object() {qCshTrnID}),FoCshPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema without data. The base Clone gets its new instance from
            ''' CreateInstance, so the result is this typed table and the cast cannot fail for that
            ''' reason.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoCshPositionTrnDataTable = CType(MyBase.Clone,FoCshPositionTrnDataTable)
                ' The clone's cached column fields do not yet point at the clone's own columns.
                ' InitVars rebinds them by name, so the accessors on the clone return its columns
                ' and not the original table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it must make an empty table of the same kind,
            ''' such as during Clone; returning the typed class keeps those copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCshPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by name from the current Columns collection. A name
            ''' with no matching column leaves that field as Nothing rather than throwing. Friend
            ''' scope lets other code in the assembly call it after it changes the table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The key column is bound first; FindByqCshTrnID relies on the table's primary key
                ' rather than on this field.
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
                ' The three string columns after CustodianFee are bound here in the same order the
                ' value-list add fills them.
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnOmgeoFlag = MyBase.Columns("OmgeoFlag")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
                Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnFIDealer = MyBase.Columns("FIDealer")
                Me.columnInterestRM = MyBase.Columns("InterestRM")
                Me.columnRemarks = MyBase.Columns("Remarks")
                ' The names in this method must match the schema column names exactly; a changed
                ' name leaves the matching accessor returning Nothing, so code that uses that
                ' accessor's result would then fail.
                Me.columnFoCshAccruedValuation = MyBase.Columns("FoCshAccruedValuation")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                ' KeyInBy is the last column bound, matching the last element of the value array
                ' in AddFoCshPositionTrnRow.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
