' Defines the typed table that holds per-fund fee records inside the dsCALSAVOAccounting dataset,
' one row per pair of EOMDate and qFundCode. InitClass builds the columns, the composite primary
' key and the null and length rules, and InitVars points the column fields at the table's columns
' by name; Clone reruns InitVars on the copy. Rows come in through the two
' AddLorvoVexFeeAccrualEOMHstRow overloads or NewLorvoVexFeeAccrualEOMHstRow and go out through
' RemoveLorvoVexFeeAccrualEOMHstRow. The casts in all of these depend on NewRowFromBuilder
' producing the typed row class. Each base row event is handled by DataTable first and then passed
' to the matching typed event with the row already cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events. Handlers receive the row as LorvoVexFeeAccrualEOMHstRow together with its
            ''' DataRowAction. The four On... overrides at the end of the class raise them, always
            ''' after the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowChanging As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change has been applied, so handlers see the new
            ''' field values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowChanged As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still in the table and its values can
            ''' still be read. This includes removals made through
            ''' RemoveLorvoVexFeeAccrualEOMHstRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowDeleting As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the deletion. For a row deleted with its Delete
            ''' method, reading current values at this point throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowDeleted As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller made with NewLorvoVexFeeAccrualEOMHstRow and filled in.
            ''' Rows.Add throws if the row came from another table or is already in one. It also
            ''' checks the primary key and the non-null rules from InitClass, so a duplicate EOMDate
            ''' and qFundCode pair, or any field left unset, fails here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
                ' Adding raises RowChanging and RowChanged with DataRowAction.Add, and these reach
                ' the typed events through the overrides below.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from a value for every column. Every parameter is
            ''' a value type except the five strings, so only a string passed as Nothing can leave a
            ''' field null. That field takes its DBNull default, and the non-null rule then rejects
            ''' the row when it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualEOMHstRow( _
                        ByVal EOMDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundCurrency As String,  _
                        ByVal DollarDay As Decimal,  _
                        ByVal MngFeeRate As Double,  _
                        ByVal MngFeeTaxRate As Double,  _
                        ByVal MngFee As Decimal,  _
                        ByVal MngFeeTax As Decimal,  _
                        ByVal TrusteeFeeRate As Double,  _
                        ByVal TrusteeFeeTaxRate As Double,  _
                        ByVal TrusteeFee As Decimal,  _
                        ByVal TrusteeFeeTax As Decimal,  _
                        ByVal PerfFeeRate As Double,  _
                        ByVal PerfFeeTaxRate As Double,  _
                        ByVal PerfFee As Decimal,  _
                        ByVal PerfFeeTax As Decimal,  _
                        ByVal PerfFeeTotalProfit As Decimal,  _
                        ByVal PerfFeeHWM As Decimal,  _
                        ByVal PerfFeeCapMov As Decimal,  _
                        ByVal PerfFeeLstPostDate As Date,  _
                        ByVal PerfFeeHWMDate As Date,  _
                        ByVal MngFeePayDate As Date,  _
                        ByVal TrusteeFeePayDate As Date,  _
                        ByVal PerfFeePayDate As Date,  _
                        ByVal CalcDate As Date,  _
                        ByVal WDLDate As Date,  _
                        ByVal WDLType As String,  _
                        ByVal PartialWDLAmt As Decimal,  _
                        ByVal qAgentCode As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualEOMHstRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row succeeds.
                ' The row stays detached until Rows.Add below.
                Dim rowLorvoVexFeeAccrualEOMHstRow As LorvoVexFeeAccrualEOMHstRow = CType(Me.NewRow, LorvoVexFeeAccrualEOMHstRow)
                ' Values are matched to columns by position, not by name: index 0 is EOMDate, 1 is
                ' qFundCode and the last, 30, is KeyInBy, the same order in which InitClass adds
                ' the columns. Swapping two entries of the same type, such as MngFee and
                ' MngFeeTax, would compile and silently store each amount in the other column.
                Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, MngFeeRate, MngFeeTaxRate, MngFee, MngFeeTax, TrusteeFeeRate, TrusteeFeeTaxRate, TrusteeFee, TrusteeFeeTax, PerfFeeRate, PerfFeeTaxRate, PerfFee, PerfFeeTax, PerfFeeTotalProfit, PerfFeeHWM, PerfFeeCapMov, PerfFeeLstPostDate, PerfFeeHWMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate, CalcDate, WDLDate, WDLType, PartialWDLAmt, qAgentCode, KeyInDate, KeyInBy}
                ' ItemArray assigns each value to the column at the same index and converts it to
                ' that column's type. A string longer than its column's MaxLength throws here,
                ' before the row is added; for example, a four-character FundCurrency fails
                ' against its limit of three.
                rowLorvoVexFeeAccrualEOMHstRow.ItemArray = columnValuesArray
                ' Constraint checks run here. If another row already has the same EOMDate and
                ' qFundCode, a ConstraintException is thrown and the row is not added to the
                ' table.
                Me.Rows.Add(rowLorvoVexFeeAccrualEOMHstRow)
                ' The returned row is the one now stored in Rows, so later edits through it change
                ' the table's data directly.
                Return rowLorvoVexFeeAccrualEOMHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass sets. Rows.Find returns Nothing
            ''' when no row matches, so callers must test the result before using it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexFeeAccrualEOMHstRow
                ' The key array must stay in the order EOMDate, then qFundCode, to match the key's
                ' column order. EOMDate is compared as a full Date value, so a key with a time
                ' other than midnight will not match a row stored at midnight of the same day.
                Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}), LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy with the same schema but none of the rows. MyBase.Clone makes the new
            ''' instance through CreateInstance and copies the schema. InitVars then sets the copy's
            ''' column fields from the copy's own Columns collection, so code using those fields on
            ''' the copy reads the copy's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As LorvoVexFeeAccrualEOMHstDataTable = CType(MyBase.Clone, LorvoVexFeeAccrualEOMHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone calls this to create the empty instance, and returning the typed
            ''' class is what lets the cast in Clone succeed. Returning a plain DataTable would make
            ''' that cast throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexFeeAccrualEOMHstDataTable()
            End Function
            
            ''' <summary>
            ''' Sets each cached column field by looking up the column by name in the current
            ''' Columns collection. A name that is not found leaves its field Nothing, and the error
            ''' only appears later, when that field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' These lookups must name the same columns InitClass creates, one field per
                ' column.
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnDollarDay = MyBase.Columns("DollarDay")
                Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
                Me.columnMngFeeTaxRate = MyBase.Columns("MngFeeTaxRate")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngFeeTax = MyBase.Columns("MngFeeTax")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnTrusteeFeeTaxRate = MyBase.Columns("TrusteeFeeTaxRate")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnTrusteeFeeTax = MyBase.Columns("TrusteeFeeTax")
                Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
                Me.columnPerfFeeTaxRate = MyBase.Columns("PerfFeeTaxRate")
                Me.columnPerfFee = MyBase.Columns("PerfFee")
                Me.columnPerfFeeTax = MyBase.Columns("PerfFeeTax")
                Me.columnPerfFeeTotalProfit = MyBase.Columns("PerfFeeTotalProfit")
                Me.columnPerfFeeHWM = MyBase.Columns("PerfFeeHWM")
                Me.columnPerfFeeCapMov = MyBase.Columns("PerfFeeCapMov")
                Me.columnPerfFeeLstPostDate = MyBase.Columns("PerfFeeLstPostDate")
                Me.columnPerfFeeHWMDate = MyBase.Columns("PerfFeeHWMDate")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
                Me.columnCalcDate = MyBase.Columns("CalcDate")
                Me.columnWDLDate = MyBase.Columns("WDLDate")
                Me.columnWDLType = MyBase.Columns("WDLType")
                Me.columnPartialWDLAmt = MyBase.Columns("PartialWDLAmt")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and their rules. Rates are Double, money amounts such as MngFee
            ''' and PartialWDLAmt are Decimal, the five text columns are String, and the remaining
            ''' columns are Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets their ordinal positions, and
                ' AddLorvoVexFeeAccrualEOMHstRow depends on those positions. Do not reorder or insert
                ' columns without updating that value array.
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' MappingType.Element writes each column as an XML child element when the dataset
                ' is read or written as XML.
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnDollarDay = New DataColumn("DollarDay", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarDay)
                ' Rates are Double while fee amounts are Decimal, so multiplying a rate by an
                ' amount converts between the two types. With Option Strict Off, that conversion
                ' can happen implicitly and without warning.
                Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeRate)
                Me.columnMngFeeTaxRate = New DataColumn("MngFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeTaxRate)
                Me.columnMngFee = New DataColumn("MngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnMngFeeTax = New DataColumn("MngFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeTax)
                Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeRate)
                Me.columnTrusteeFeeTaxRate = New DataColumn("TrusteeFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeTaxRate)
                Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnTrusteeFeeTax = New DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeTax)
                Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeRate)
                Me.columnPerfFeeTaxRate = New DataColumn("PerfFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTaxRate)
                Me.columnPerfFee = New DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFee)
                Me.columnPerfFeeTax = New DataColumn("PerfFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTax)
                Me.columnPerfFeeTotalProfit = New DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
                Me.columnPerfFeeHWM = New DataColumn("PerfFeeHWM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeHWM)
                Me.columnPerfFeeCapMov = New DataColumn("PerfFeeCapMov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeCapMov)
                Me.columnPerfFeeLstPostDate = New DataColumn("PerfFeeLstPostDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeLstPostDate)
                Me.columnPerfFeeHWMDate = New DataColumn("PerfFeeHWMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeHWMDate)
                Me.columnMngFeePayDate = New DataColumn("MngFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeePayDate)
                Me.columnTrusteeFeePayDate = New DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
                Me.columnPerfFeePayDate = New DataColumn("PerfFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeePayDate)
                Me.columnCalcDate = New DataColumn("CalcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcDate)
                Me.columnWDLDate = New DataColumn("WDLDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLDate)
                Me.columnWDLType = New DataColumn("WDLType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLType)
                Me.columnPartialWDLAmt = New DataColumn("PartialWDLAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPartialWDLAmt)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key.
                ' FindByEOMDateqFundCode searches this key, and it rejects a second row with the
                ' same pair, for example two rows for qFundCode "F1" with equal EOMDate values.
                ' Making the columns a primary key also stops them from holding nulls.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
                ' Every column in the table rejects DBNull, so no field is optional. A row can be
                ' added only once every field holds a value.
                Me.columnEOMDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength applies to the String columns. A 16-character qFundCode throws, while
                ' one of 15 characters is accepted. The other limits are FundCurrency 3, WDLType
                ' 2, qAgentCode 15 and KeyInBy 50.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundCurrency.AllowDBNull = false
                Me.columnFundCurrency.MaxLength = 3
                Me.columnDollarDay.AllowDBNull = false
                Me.columnMngFeeRate.AllowDBNull = false
                Me.columnMngFeeTaxRate.AllowDBNull = false
                Me.columnMngFee.AllowDBNull = false
                Me.columnMngFeeTax.AllowDBNull = false
                Me.columnTrusteeFeeRate.AllowDBNull = false
                Me.columnTrusteeFeeTaxRate.AllowDBNull = false
                Me.columnTrusteeFee.AllowDBNull = false
                Me.columnTrusteeFeeTax.AllowDBNull = false
                Me.columnPerfFeeRate.AllowDBNull = false
                Me.columnPerfFeeTaxRate.AllowDBNull = false
                Me.columnPerfFee.AllowDBNull = false
                Me.columnPerfFeeTax.AllowDBNull = false
                Me.columnPerfFeeTotalProfit.AllowDBNull = false
                Me.columnPerfFeeHWM.AllowDBNull = false
                Me.columnPerfFeeCapMov.AllowDBNull = false
                Me.columnPerfFeeLstPostDate.AllowDBNull = false
                Me.columnPerfFeeHWMDate.AllowDBNull = false
                Me.columnMngFeePayDate.AllowDBNull = false
                Me.columnTrusteeFeePayDate.AllowDBNull = false
                Me.columnPerfFeePayDate.AllowDBNull = false
                Me.columnCalcDate.AllowDBNull = false
                Me.columnWDLDate.AllowDBNull = false
                Me.columnWDLType.AllowDBNull = false
                Me.columnWDLType.MaxLength = 2
                Me.columnPartialWDLAmt.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Creates an empty typed row that uses this table's schema but is not yet in Rows.
            ''' Fill every field, since none accepts null, and then pass the row to
            ''' AddLorvoVexFeeAccrualEOMHstRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualEOMHstRow() As LorvoVexFeeAccrualEOMHstRow
                Return CType(Me.NewRow, LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            ''' <summary>
            ''' The base class calls this for each new row, including rows it creates while loading
            ''' data, so every row in this table is a LorvoVexFeeAccrualEOMHstRow. The casts in the
            ''' add, new-row and event methods depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New LorvoVexFeeAccrualEOMHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type the table holds, so arrays of rows it builds,
            ''' such as the results of Select, can be cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so plain RowChanged subscribers are notified before the
            ''' typed event. The check on the event's backing delegate skips building the event
            ''' arguments when no one has subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangedEvent) Is Nothing) Then
                    ' This cast of e.Row cannot fail, because NewRowFromBuilder creates every row
                    ' of this table as the typed class.
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowChanged(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before a change is committed. If a handler of either the base or
            ''' the typed event throws, the change is not applied and the exception reaches the
            ''' caller, which makes this a place for validation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowChanging(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Works like OnRowChanged but for deletions: the base RowDeleted is raised first, then
            ''' the typed event with the same action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleted(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a row is deleted or removed. As with OnRowChanging, a handler that
            ''' throws stops the deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleting(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no deletion is left for a data adapter to send to the database. Use the row's Delete
            ''' method when the deletion must be saved.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
