Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtEvtDeclareTrnDataTable
            Inherits TypedTableBase(Of BoEqtEvtDeclareTrnRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base DataTable constructor leaves an unnamed table with no columns.
                ' Everything this typed table adds to that comes from the steps that follow.
                MyBase.New
                ' TableName is set before InitClass runs, so the table is already named while its
                ' columns are set up.
                Me.TableName = "BoEqtEvtDeclareTrn"
                ' InitClass runs between BeginInit and EndInit. EndInit must not be dropped or
                ' moved ahead of it, or the table is left in its initializing state.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing table. Only table-level settings are taken over,
            ''' not columns or rows. table.DataSet must not be Nothing, since every comparison below
            ''' reads from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' The base table starts with no columns, and this constructor copies none, so
                ' every cached column field stays Nothing here. InitVars has to run after columns
                ' exist before any ...Column property returns a real column.
                MyBase.New
                ' Unlike the parameterless constructor, which always uses the fixed literal name,
                ' this one takes the source table's name as is.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet. When they match, this table keeps whatever it inherits instead
                ' of pinning a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: a DataSet with CaseSensitive False holding a source table set to
                    ' True gives True <> False, so this table becomes case-sensitive. If both are
                    ' False, nothing is set and this table keeps its own setting.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their name string, not by reference, so two distinct
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Example: a source table with Locale fr-FR inside a DataSet using en-US gives
                    ' "fr-FR" <> "en-US", so fr-FR is copied. Two separate en-US CultureInfo
                    ' objects give equal strings, and nothing is set.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace is the XML namespace used when the table is written to or read
                    ' from XML. Copying it keeps the wrapped table's XML elements in the same
                    ' namespace.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is only the number of rows the table reserves room for at the
                ' start. It is not a limit, and rows beyond it can still be added.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor. The base restores the schema and rows, but this class's
            ''' cached column fields are not part of the serialized state. InitVars has to look them
            ''' up again by name, or every ...Column property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' The order matters here. InitVars runs only after the base constructor has
                ' rebuilt the columns. Run any earlier, it would find no columns and leave every
                ' field Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property below returns a DataColumn cached in a field by InitVars,
            ''' with no name lookup per call, so it returns Nothing on an instance where InitVars
            ''' has not yet run. The returned column belongs to this table and can index its rows
            ''' directly, as in row(table.qEvtDeclareIDColumn). This ID is the first value in the
            ''' add overload's array, at ordinal 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode is the second entry in the add overload's value array. The column that
            ''' receives it is whichever sits at ordinal 1, so the column's position and that array
            ''' have to agree.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' qTrnCode is the last of the four leading String values, at ordinal 3. The add
            ''' overload's first four parameters are all Strings, so passing them in the wrong order
            ''' still compiles and stores each value in the wrong column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            ''' <summary>
            ''' The add overload passes qTranMethod as a Short at ordinal 4. It is one of four Short
            ''' values in that array, together with RatioType, RoundOption and RoundDecPoint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTranMethodColumn() As DataColumn
                Get
                    Return Me.columnqTranMethod
                End Get
            End Property
            
            ''' <summary>
            ''' DeclareDate and ExecuteDate are the add overload's values at ordinals 5 and 6. Both
            ''' are Date parameters, and they sit side by side, so a swap between them is not caught
            ''' by the compiler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DeclareDateColumn() As DataColumn
                Get
                    Return Me.columnDeclareDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExecuteDateColumn() As DataColumn
                Get
                    Return Me.columnExecuteDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioTypeColumn() As DataColumn
                Get
                    Return Me.columnRatioType
                End Get
            End Property
            
            ''' <summary>
            ''' OldUnit1, OldUnit2, NewBonusUnit and NewTotalUnit are four adjacent Decimal values
            ''' in the add overload, at ordinals 8 to 11. Their types match, so swapping two of them
            ''' in a call or in the array compiles and runs without any error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OldUnit1Column() As DataColumn
                Get
                    Return Me.columnOldUnit1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OldUnit2Column() As DataColumn
                Get
                    Return Me.columnOldUnit2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewBonusUnitColumn() As DataColumn
                Get
                    Return Me.columnNewBonusUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewTotalUnitColumn() As DataColumn
                Get
                    Return Me.columnNewTotalUnit
                End Get
            End Property
            
            ''' <summary>
            ''' RightsCode, RightsName and RightsDesc are three adjacent Strings at ordinals 12 to
            ''' 14. As with the unit columns, nothing in the add overload can tell if two of them
            ''' are exchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsCodeColumn() As DataColumn
                Get
                    Return Me.columnRightsCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsNameColumn() As DataColumn
                Get
                    Return Me.columnRightsName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RightsDescColumn() As DataColumn
                Get
                    Return Me.columnRightsDesc
                End Get
            End Property
            
            ''' <summary>
            ''' ExercisePrice arrives in the add overload as a Double at ordinal 15. Its neighbour
            ''' Ratio, at ordinal 16, is a Decimal, so the two parameter types differ even though
            ''' the values sit next to each other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' DivRate, TEDivRate, OthDivFeeRate and TaxRate are four adjacent Double values at
            ''' ordinals 17 to 20. A mix-up among them passes both compilation and the ItemArray
            ''' conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DivRateColumn() As DataColumn
                Get
                    Return Me.columnDivRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TEDivRateColumn() As DataColumn
                Get
                    Return Me.columnTEDivRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthDivFeeRateColumn() As DataColumn
                Get
                    Return Me.columnOthDivFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    ' CustodianFeeCC is a Decimal at ordinal 21, directly followed by the String
                    ' CustodianCode at ordinal 22.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    Return Me.columnCustodianCode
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
            Public ReadOnly Property UploadedColumn() As DataColumn
                Get
                    ' The add overload takes Uploaded as a String, at ordinal 24, not as a
                    ' Boolean. Whatever text the caller passes is what gets stored.
                    Return Me.columnUploaded
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundOptionColumn() As DataColumn
                Get
                    ' RoundOption and RoundDecPoint are adjacent Shorts at ordinals 25 and 26.
                    ' This table stores them like any other column value and does no rounding
                    ' itself.
                    Return Me.columnRoundOption
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundDecPointColumn() As DataColumn
                Get
                    Return Me.columnRoundDecPoint
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate, at ordinal 27, is one of five Date parameters in the add overload. The
            ''' other four are DeclareDate, ExecuteDate, KeyInDate and SettleDate. Each one gets a
            ''' concrete date through that overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBasisColumn() As DataColumn
                Get
                    ' TBasis and CloseCycle, at ordinals 29 and 30, are the only Integer values
                    ' the add overload takes.
                    Return Me.columnTBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestmentPriceColumn() As DataColumn
                Get
                    ' ReinvestmentPrice, at ordinal 31, is the last of the seven Decimal values in
                    ' the add overload's array.
                    Return Me.columnReinvestmentPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate and KeyInBy, at ordinals 32 and 33, come from the add overload's
                    ' caller like every other value. ItemArray overwrites any column default, so
                    ' KeyInDate holds exactly the Date passed in.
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
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrColumn() As DataColumn
                Get
                    ' SettleCurr is the last value in the add overload's array, at ordinal 35,
                    ' right after SettleDate at ordinal 34.
                    Return Me.columnSettleCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked deleted but not yet
                    ' accepted. Browsable(false) keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtEvtDeclareTrnRow
                Get
                    ' index is zero-based over Rows in their current order. Anything outside 0 to
                    ' Count - 1 throws. Rows marked deleted but not yet accepted are still
                    ' returned.
                    Return CType(Me.Rows(index),BoEqtEvtDeclareTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share the handler type BoEqtEvtDeclareTrnRowChangeEventHandler. One
            ''' handler method can therefore be attached to any or all of them, with AddHandler or
            ''' through Handles on a WithEvents field.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowChanging As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowChanged As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowDeleting As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtEvtDeclareTrnRowDeleted As BoEqtEvtDeclareTrnRowChangeEventHandler
            
            ''' <summary>
            ''' This overload sets no column values itself. The row is added holding exactly what
            ''' the caller already put in it, and the other overload is the one that fills every
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtEvtDeclareTrnRow(ByVal row As BoEqtEvtDeclareTrnRow)
                ' The row must not already belong to this or another table's Rows, or Rows.Add
                ' throws. Constraints are checked here as in the other overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Every date and number parameter is a
            ''' value type, so each of those columns always gets a real value through this overload
            ''' and none can be left as DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtEvtDeclareTrnRow( _
                        ByVal qEvtDeclareID As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal DeclareDate As Date,  _
                        ByVal ExecuteDate As Date,  _
                        ByVal RatioType As Short,  _
                        ByVal OldUnit1 As Decimal,  _
                        ByVal OldUnit2 As Decimal,  _
                        ByVal NewBonusUnit As Decimal,  _
                        ByVal NewTotalUnit As Decimal,  _
                        ByVal RightsCode As String,  _
                        ByVal RightsName As String,  _
                        ByVal RightsDesc As String,  _
                        ByVal ExercisePrice As Double,  _
                        ByVal Ratio As Decimal,  _
                        ByVal DivRate As Double,  _
                        ByVal TEDivRate As Double,  _
                        ByVal OthDivFeeRate As Double,  _
                        ByVal TaxRate As Double,  _
                        ByVal CustodianFeeCC As Decimal,  _
                        ByVal CustodianCode As String,  _
                        ByVal Remarks As String,  _
                        ByVal Uploaded As String,  _
                        ByVal RoundOption As Short,  _
                        ByVal RoundDecPoint As Short,  _
                        ByVal MaturityDate As Date,  _
                        ByVal ErrDesc As String,  _
                        ByVal TBasis As Integer,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal ReinvestmentPrice As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal SettleDate As Date,  _
                        ByVal SettleCurr As String) As BoEqtEvtDeclareTrnRow
                ' NewRow hands back a detached row carrying the table's schema and column
                ' defaults, which ItemArray then overwrites.
                Dim rowBoEqtEvtDeclareTrnRow As BoEqtEvtDeclareTrnRow = CType(Me.NewRow,BoEqtEvtDeclareTrnRow)
                ' Values are assigned by position, so this list must stay in the same order as the
                ' table's columns: the 36 entries here fill column ordinals 0 to 35. Adding,
                ' removing or reordering a column means changing this list too, or values land in
                ' the wrong column or fail conversion.
                Dim columnValuesArray() As Object = New Object() {qEvtDeclareID, qStockCode, qProductType, qTrnCode, qTranMethod, DeclareDate, ExecuteDate, RatioType, OldUnit1, OldUnit2, NewBonusUnit, NewTotalUnit, RightsCode, RightsName, RightsDesc, ExercisePrice, Ratio, DivRate, TEDivRate, OthDivFeeRate, TaxRate, CustodianFeeCC, CustodianCode, Remarks, Uploaded, RoundOption, RoundDecPoint, MaturityDate, ErrDesc, TBasis, CloseCycle, ReinvestmentPrice, KeyInDate, KeyInBy, SettleDate, SettleCurr}
                ' The row is still detached when its values are set. A value that cannot be
                ' converted to its column's type throws here, and the row is never added.
                rowBoEqtEvtDeclareTrnRow.ItemArray = columnValuesArray
                ' Rows.Add is where the table's constraints are checked. If a unique or key
                ' constraint is broken, this throws, the row stays detached and the caller gets no
                ' row back.
                Me.Rows.Add(rowBoEqtEvtDeclareTrnRow)
                ' After Rows.Add, the returned row is attached to this table with RowState Added.
                ' It stays that way until AcceptChanges is called on the row, the table or its
                ' DataSet.
                Return rowBoEqtEvtDeclareTrnRow
            End Function
            
            ''' <summary>
            ''' String key matching follows the table's CaseSensitive setting, which the Friend
            ''' constructor may have copied. With CaseSensitive False, an ID that differs only in
            ''' letter case still finds the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEvtDeclareID(ByVal qEvtDeclareID As String) As BoEqtEvtDeclareTrnRow
                ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
                ' without one. The one-element array is matched against a one-column key. It
                ' returns Nothing when no row has this ID, so callers must test the result.
                Return CType(Me.Rows.Find(New Object() {qEvtDeclareID}),BoEqtEvtDeclareTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the new table through CreateInstance, which is why the cast
                ' to this type holds. It copies the schema but no rows. The copy's cached column
                ' fields start out empty, so InitVars must run before it is returned.
                Dim cln As BoEqtEvtDeclareTrnDataTable = CType(MyBase.Clone,BoEqtEvtDeclareTrnDataTable)
                cln.InitVars
                ' The returned table has the schema and working column fields but no rows. Rows
                ' have to be brought over separately, for example with ImportRow, or by using Copy
                ' instead of Clone.
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' This must return this exact type, or the cast in Clone fails.
                Return New BoEqtEvtDeclareTrnDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars fills each column field by looking up its column by name in Columns. A name
            ''' that matches no column returns Nothing, which leaves that field Nothing, and no
            ''' exception is thrown. The method only assigns fields, so running it more than once
            ''' sets the same fields again. It is called by the serialization constructor and by
            ''' Clone, in each case after the columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each string here must match a column's ColumnName. If a column is renamed and
                ' this string is not changed with it, the matching ...Column property returns
                ' Nothing even though the column is still there.
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnDeclareDate = MyBase.Columns("DeclareDate")
                Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
                Me.columnRatioType = MyBase.Columns("RatioType")
                ' The order of these assignments does not matter, because each line is an
                ' independent lookup by name. This is unlike the add overload's value array, which
                ' depends entirely on column positions.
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
                ' After this last lookup, all 36 fields are set, one for each ...Column property.
                ' The count matches the add overload's 36 values, but the fields are tied to
                ' columns by name here, while that array is tied to them by position.
                Me.columnSettleCurr = MyBase.Columns("SettleCurr")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
