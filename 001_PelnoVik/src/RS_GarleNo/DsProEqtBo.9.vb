' Extends the typed BoEqtEvtDeclareTrnDataTable, nested in the DsProEqtBo DataSet, with typed
' access to its columns and rows. Each column property returns a DataColumn field that InitVars
' fills by looking the column up by name. Those properties therefore give usable columns only
' after InitVars has run on that same instance. Rows come in through the two
' AddBoEqtEvtDeclareTrnRow overloads and are read back by position through the default Item
' property or by key through FindByqEvtDeclareID. Clone returns a schema copy of the same typed
' class, with its column fields rebound before it is returned.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoEqtEvtDeclareTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtEvtDeclareTrnRow)
            
            ''' <summary>
            ''' Each column property in this class returns a field cached by InitVars rather than
            ''' searching Columns by name on every call. If InitVars has not run, or found no column
            ''' named OldUnit1, this returns Nothing. The full add overload passes this column's
            ''' value as a Decimal, at position 9 of its value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OldUnit1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOldUnit1
                End Get
            End Property
            
            ''' <summary>
            ''' Paired with OldUnit1Column; the full add overload also passes this one as a Decimal,
            ''' at position 10 of the value array, right after OldUnit1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OldUnit2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOldUnit2
                End Get
            End Property
            
            ''' <summary>
            ''' The full add overload fills this column and NewTotalUnitColumn with Decimal values,
            ''' at positions 11 and 12 of its value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewBonusUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewBonusUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewTotalUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewTotalUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRightsCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRightsName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRightsDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike the unit columns and Ratio, which the full add overload takes as Decimal,
            ''' ExercisePrice arrives there as a Double (position 16). A value such as 0.1 therefore
            ''' reaches the row as the nearest binary Double rather than an exact decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' One of four rate columns, with TEDivRate, OthDivFeeRate and TaxRate, that the full
            ''' add overload takes as Double, at positions 18 to 21 of its value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDivRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TEDivRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTEDivRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDivFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthDivFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC is passed as a Decimal at position 22 of the value array, while
            ''' CustodianCode, Remarks and Uploaded that follow it are passed as String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            ''' <summary>
            ''' RoundOption and RoundDecPoint are passed as Short, at positions 26 and 27 of the
            ''' full add overload's value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundOption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundDecPoint
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate is passed as a non-nullable Date at position 28. As with DeclareDate,
            ''' ExecuteDate, KeyInDate and SettleDate, the full add overload always supplies a Date
            ''' value here. A caller who wants DBNull in a date column must build the row and use
            ''' the overload that takes a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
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
            ''' TBasis and CloseCycle are passed as Integer, at positions 30 and 31. They are the
            ''' only Integer parameters of the full add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestmentPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReinvestmentPrice
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy sit at positions 33 and 34 of the value array, between
            ''' ReinvestmentPrice (Decimal) and SettleDate.
            ''' </summary>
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Reports Rows.Count, so it counts rows in every state still held in the collection,
            ''' including rows marked Deleted but not yet accepted. Browsable(false) keeps it out of
            ''' designer property grids.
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
            ''' Indexes the Rows collection by zero-based position and casts the result to the typed
            ''' row. An index outside 0 to Count - 1 makes Rows(index) throw instead of returning
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDeclareTrnRow
                Get
                    Return CType(Me.Rows(index),BoEqtEvtDeclareTrnRow)
                End Get
            End Property
            
            
            
            
            
            ''' <summary>
            ''' Appends a row the caller already built, normally one from this table's NewRow so it
            ''' has the right schema. Rows.Add throws if the row already belongs to a table or if
            ''' adding it would break a constraint, such as a duplicate primary key or a null in a
            ''' non-null column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtEvtDeclareTrnRow(ByVal row As BoEqtEvtDeclareTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call from 36 typed values, one for each
            ''' column field that InitVars binds. The parameter order is the only link between each
            ''' argument and its column, because the values are assigned by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtEvtDeclareTrnRow(ByVal qEvtDeclareID As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal qTranMethod As Short, ByVal DeclareDate As Date, ByVal ExecuteDate As Date, ByVal RatioType As Short, ByVal OldUnit1 As Decimal, ByVal OldUnit2 As Decimal, ByVal NewBonusUnit As Decimal, ByVal NewTotalUnit As Decimal, ByVal RightsCode As String, ByVal RightsName As String, ByVal RightsDesc As String, ByVal ExercisePrice As Double, ByVal Ratio As Decimal, ByVal DivRate As Double, ByVal TEDivRate As Double, ByVal OthDivFeeRate As Double, ByVal TaxRate As Double, ByVal CustodianFeeCC As Decimal, ByVal CustodianCode As String, ByVal Remarks As String, ByVal Uploaded As String, ByVal RoundOption As Short, ByVal RoundDecPoint As Short, ByVal MaturityDate As Date, ByVal ErrDesc As String, ByVal TBasis As Integer, ByVal CloseCycle As Integer, ByVal ReinvestmentPrice As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal SettleDate As Date, ByVal SettleCurr As String) As BoEqtEvtDeclareTrnRow
                ' NewRow creates a detached row with this table's schema. The cast assumes it
                ' yields a BoEqtEvtDeclareTrnRow and would throw InvalidCastException if it did
                ' not.
                Dim rowBoEqtEvtDeclareTrnRow As BoEqtEvtDeclareTrnRow = CType(Me.NewRow,BoEqtEvtDeclareTrnRow)
                ' Holds 36 values, from qEvtDeclareID at index 0 to SettleCurr at index 35. This
                ' order must match the order of the table's Columns collection, or values land in
                ' the wrong columns or fail type conversion. For example, swapping DivRate and
                ' TaxRate here would silently store each rate in the other's column.
                Dim columnValuesArray() As Object = New Object() {qEvtDeclareID, qStockCode, qProductType, qTrnCode, qTranMethod, DeclareDate, ExecuteDate, RatioType, OldUnit1, OldUnit2, NewBonusUnit, NewTotalUnit, RightsCode, RightsName, RightsDesc, ExercisePrice, Ratio, DivRate, TEDivRate, OthDivFeeRate, TaxRate, CustodianFeeCC, CustodianCode, Remarks, Uploaded, RoundOption, RoundDecPoint, MaturityDate, ErrDesc, TBasis, CloseCycle, ReinvestmentPrice, KeyInDate, KeyInBy, SettleDate, SettleCurr}
                ' ItemArray copies the array into the row column by column in index order,
                ' converting each value to its column's type. A value that cannot be converted
                ' raises an exception before the row is ever added.
                rowBoEqtEvtDeclareTrnRow.ItemArray = columnValuesArray
                ' The row is added only after every value is set, so constraints are checked
                ' against the complete row. If Add throws, the row stays detached and is not
                ' returned.
                Me.Rows.Add(rowBoEqtEvtDeclareTrnRow)
                ' Returning the attached row lets the caller read values the table may have
                ' changed on insert, or edit it further without looking it up again.
                Return rowBoEqtEvtDeclareTrnRow
            End Function
            
            ''' <summary>
            ''' Delegates to Rows.Find with a one-element key array. This works only when the
            ''' table's primary key has exactly one column matching qEvtDeclareID. With no primary
            ''' key, Find throws MissingPrimaryKeyException. When no row has the given key, the
            ''' result is Nothing rather than an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEvtDeclareID(ByVal qEvtDeclareID As String) As BoEqtEvtDeclareTrnRow
                Return CType(Me.Rows.Find(New Object() {qEvtDeclareID}),BoEqtEvtDeclareTrnRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty copy with the same schema and constraints; the rows are not
            ''' copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the new table through CreateInstance below, which is why the
                ' result can be cast back to this typed class.
                Dim cln As BoEqtEvtDeclareTrnDataTable = CType(MyBase.Clone,BoEqtEvtDeclareTrnDataTable)
                ' Rebinds the copy's column fields to the copy's own Columns collection. Without
                ' this step, the column properties on the clone would return Nothing or refer to
                ' objects that do not belong to it.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it needs a fresh table of the same kind, as
            ''' in Clone above. Returning the typed class keeps copies typed, and returning a plain
            ''' DataTable would make the cast in Clone fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoEqtEvtDeclareTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Caches every column into its typed field by name; the column properties above depend
            ''' on it. It must run again whenever the set of columns changes or a new instance is
            ''' produced, as Clone does. Otherwise the fields keep pointing at old or missing
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by a name that is not in the collection returns Nothing rather than
                ' throwing. A renamed or missing column therefore shows up later, as a Nothing
                ' returned by its property, not here.
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnDeclareDate = MyBase.Columns("DeclareDate")
                Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
                Me.columnRatioType = MyBase.Columns("RatioType")
                Me.columnOldUnit1 = MyBase.Columns("OldUnit1")
                Me.columnOldUnit2 = MyBase.Columns("OldUnit2")
                Me.columnNewBonusUnit = MyBase.Columns("NewBonusUnit")
                Me.columnNewTotalUnit = MyBase.Columns("NewTotalUnit")
                Me.columnRightsCode = MyBase.Columns("RightsCode")
                Me.columnRightsName = MyBase.Columns("RightsName")
                Me.columnRightsDesc = MyBase.Columns("RightsDesc")
                Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnDivRate = MyBase.Columns("DivRate")
                Me.columnTEDivRate = MyBase.Columns("TEDivRate")
                Me.columnOthDivFeeRate = MyBase.Columns("OthDivFeeRate")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnRoundOption = MyBase.Columns("RoundOption")
                Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnTBasis = MyBase.Columns("TBasis")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnReinvestmentPrice = MyBase.Columns("ReinvestmentPrice")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                ' SettleCurr is the last of the 36 bindings, matching the last value in the full
                ' add overload's array. A new column needs a field here, a property above and a
                ' parameter at the matching position.
                Me.columnSettleCurr = MyBase.Columns("SettleCurr")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
