' A typed in-memory table of 23 columns, keyed by the qMasterID and qEventTrxID pair and nested in
' the DsProGenBo data set. InitClass builds the columns, the composite primary key and the null
' and length rules. InitVars rebinds the column fields by name, which Clone relies on, and the
' ...Column properties hand those fields out to callers. Rows are created as LorvoVexMasterExtRow
' through NewRowFromBuilder, then added, found by key or removed through Rows. The four row-event
' overrides pass each base event on and then re-raise it as a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' Each ...Column property from here to AutoIncomeWithdrawalColumn returns the
            ''' DataColumn field that InitClass creates or InitVars looks up by name. It hands out
            ''' the column object itself, not a row value, for use in indexing a row, filters or
            ''' sorting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    ' qEventTrxID is the second half of the primary key that InitClass builds. It
                    ' is a non-null String of at most 19 characters, and a longer string fails
                    ' when it is assigned.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    ' FixedRate, SecFixedRate, FloatRate, WSPrice, CapValue, FloorValue,
                    ' SwapExRate, fPriceMultiple and MstRefPrice are all Double columns that
                    ' refuse DBNull. A row cannot be added until each of them holds a number, even
                    ' 0.
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    ' FloatIndex and SecFloatIndex are non-null Strings of at most 15 characters.
                    ' Only DBNull is refused, so a zero-length string meets both rules.
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Frequency and DayCountBasis are Integer columns, so AddLorvoVexMasterExtRow
                    ' takes them as Integer. Nothing in this table limits them to a narrower
                    ' range.
                    Return Me.columnFrequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    ' SecondPrincipal is the only Decimal column. It keeps exact base-10 amounts,
                    ' while the rate and price columns use Double.
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' ValCode and UnderlyingAsset each allow up to 50 characters and must not be
                    ' DBNull.
                    Return Me.columnValCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallPutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCallPut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As Global.System.Data.DataColumn
                Get
                    ' CapValue and FloorValue are separate Double columns with no rule between
                    ' them in this table, so each is stored as given whatever the other holds.
                    Return Me.columnCapValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloorValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloorValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DigitalBarrierInOutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDigitalBarrierInOut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMstRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AutoIncomeWithdrawalColumn() As Global.System.Data.DataColumn
                Get
                    ' AutoIncomeWithdrawal is the only Short column. A value outside -32768 to
                    ' 32767 cannot be stored, and AddLorvoVexMasterExtRow takes it as Short.
                    Return Me.columnAutoIncomeWithdrawal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until their changes are accepted, so
                    ' Count can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtRow
                Get
                    ' The index runs by position from 0 to Count - 1, and an index outside that
                    ' range throws from Rows. A row in the Deleted state is still returned, but
                    ' reading its current values throws.
                    Return CType(Me.Rows(index),LorvoVexMasterExtRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' The row must come from this table's NewRow or NewLorvoVexMasterExtRow. A row
                ' belonging to another table, or one already added, throws.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload takes one argument per column and builds, fills and adds the row in
            ''' one call. Because every column must be supplied, it agrees with the non-null rules
            ''' set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtRow(ByVal qMasterID As String, ByVal qEventTrxID As String, ByVal FixedRate As Double, ByVal SecFixedRate As Double, ByVal FloatRate As Double, ByVal FloatIndex As String, ByVal SecFloatIndex As String, ByVal Frequency As Integer, ByVal DayCountBasis As Integer, ByVal SecondPrincipal As Decimal, ByVal SecondCurrency As String, ByVal ValCode As String, ByVal WSPrice As Double, ByVal CallPut As String, ByVal DerType As String, ByVal UnderlyingAsset As String, ByVal CapValue As Double, ByVal FloorValue As Double, ByVal DigitalBarrierInOut As String, ByVal SwapExRate As Double, ByVal fPriceMultiple As Double, ByVal MstRefPrice As Double, ByVal AutoIncomeWithdrawal As Short) As LorvoVexMasterExtRow
                ' NewRow goes through NewRowFromBuilder, so this cast cannot fail.
                Dim rowLorvoVexMasterExtRow As LorvoVexMasterExtRow = CType(Me.NewRow,LorvoVexMasterExtRow)
                ' ItemArray assigns by position, so this array must follow the column order from
                ' InitClass. Position 0 is qMasterID, 1 is qEventTrxID, 2 is FixedRate, and so on
                ' through AutoIncomeWithdrawal at 22. Reordering either side without the other
                ' puts values into the wrong columns or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, FixedRate, SecFixedRate, FloatRate, FloatIndex, SecFloatIndex, Frequency, DayCountBasis, SecondPrincipal, SecondCurrency, ValCode, WSPrice, CallPut, DerType, UnderlyingAsset, CapValue, FloorValue, DigitalBarrierInOut, SwapExRate, fPriceMultiple, MstRefPrice, AutoIncomeWithdrawal}
                ' Type and MaxLength are checked as each value is set. A DerType longer than 3
                ' characters therefore fails here, before the row is in the table.
                rowLorvoVexMasterExtRow.ItemArray = columnValuesArray
                ' Adding enforces the non-null rules and the key constraint. A second row with an
                ' existing qMasterID and qEventTrxID pair throws and is not added.
                Me.Rows.Add(rowLorvoVexMasterExtRow)
                ' The returned object is the row now held in Rows, so later changes to it edit the
                ' table's row.
                Return rowLorvoVexMasterExtRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterIDqEventTrxID(ByVal qMasterID As String, ByVal qEventTrxID As String) As LorvoVexMasterExtRow
                ' Find searches on the primary key from Constraint1, with values given in key
                ' order, qMasterID then qEventTrxID. It returns Nothing when no row matches, so
                ' callers must check for that. For example, after adding ("M1", "T1"), the call
                ' with ("M1", "T1") finds that row, but ("T1", "M1") does not.
                Return CType(Me.Rows.Find(New Object() {qMasterID, qEventTrxID}),LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the columns and constraints but not the rows. It builds
                ' the copy through CreateInstance, which is why the cast to this type holds.
                Dim cln As LorvoVexMasterExtDataTable = CType(MyBase.Clone,LorvoVexMasterExtDataTable)
                ' InitVars rebinds each column field to the same-named column in the copy. Without
                ' it, the clone's column properties would not return the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Overriding CreateInstance makes the base class's copy operations produce this
                ' typed table rather than a plain DataTable.
                Return New LorvoVexMasterExtDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' InitVars only looks columns up by name and creates none. A name not found in
                ' Columns leaves its field Nothing, and the matching property then returns
                ' Nothing.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnFixedRate = MyBase.Columns("FixedRate")
                Me.columnSecFixedRate = MyBase.Columns("SecFixedRate")
                Me.columnFloatRate = MyBase.Columns("FloatRate")
                Me.columnFloatIndex = MyBase.Columns("FloatIndex")
                Me.columnSecFloatIndex = MyBase.Columns("SecFloatIndex")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
                Me.columnSecondCurrency = MyBase.Columns("SecondCurrency")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnCallPut = MyBase.Columns("CallPut")
                Me.columnDerType = MyBase.Columns("DerType")
                Me.columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
                Me.columnCapValue = MyBase.Columns("CapValue")
                Me.columnFloorValue = MyBase.Columns("FloorValue")
                Me.columnDigitalBarrierInOut = MyBase.Columns("DigitalBarrierInOut")
                Me.columnSwapExRate = MyBase.Columns("SwapExRate")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnMstRefPrice = MyBase.Columns("MstRefPrice")
                Me.columnAutoIncomeWithdrawal = MyBase.Columns("AutoIncomeWithdrawal")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The type given to each column here decides how ItemArray and typed setters
                ' convert values. Changing it also changes the parameter type AddLorvoVexMasterExtRow
                ' must accept.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' The order of these Add calls sets each column's ordinal, from qMasterID at 0 and
                ' qEventTrxID at 1 up to AutoIncomeWithdrawal at 22.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedRate)
                Me.columnSecFixedRate = New Global.System.Data.DataColumn("SecFixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFixedRate)
                Me.columnFloatRate = New Global.System.Data.DataColumn("FloatRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatRate)
                Me.columnFloatIndex = New Global.System.Data.DataColumn("FloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatIndex)
                Me.columnSecFloatIndex = New Global.System.Data.DataColumn("SecFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFloatIndex)
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnDayCountBasis = New Global.System.Data.DataColumn("DayCountBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDayCountBasis)
                Me.columnSecondPrincipal = New Global.System.Data.DataColumn("SecondPrincipal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondPrincipal)
                Me.columnSecondCurrency = New Global.System.Data.DataColumn("SecondCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondCurrency)
                Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnCallPut = New Global.System.Data.DataColumn("CallPut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallPut)
                Me.columnDerType = New Global.System.Data.DataColumn("DerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerType)
                Me.columnUnderlyingAsset = New Global.System.Data.DataColumn("UnderlyingAsset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingAsset)
                Me.columnCapValue = New Global.System.Data.DataColumn("CapValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapValue)
                Me.columnFloorValue = New Global.System.Data.DataColumn("FloorValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloorValue)
                Me.columnDigitalBarrierInOut = New Global.System.Data.DataColumn("DigitalBarrierInOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDigitalBarrierInOut)
                Me.columnSwapExRate = New Global.System.Data.DataColumn("SwapExRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapExRate)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnMstRefPrice = New Global.System.Data.DataColumn("MstRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMstRefPrice)
                Me.columnAutoIncomeWithdrawal = New Global.System.Data.DataColumn("AutoIncomeWithdrawal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAutoIncomeWithdrawal)
                ' Constraint1 is unique over qMasterID and qEventTrxID together, and the final
                ' true makes it the primary key that FindByqMasterIDqEventTrxID needs. Either
                ' column alone may repeat: ("M1", "T1") and ("M1", "T2") can both exist, but a
                ' second ("M1", "T1") cannot.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterID, Me.columnqEventTrxID}, true))
                ' Both key columns refuse DBNull, and qMasterID takes at most 100 characters.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                ' From here on every column is made non-nullable. All 23 must therefore hold
                ' values before a row can be added, since a new row starts with each column
                ' DBNull.
                Me.columnFixedRate.AllowDBNull = false
                Me.columnSecFixedRate.AllowDBNull = false
                Me.columnFloatRate.AllowDBNull = false
                Me.columnFloatIndex.AllowDBNull = false
                Me.columnFloatIndex.MaxLength = 15
                Me.columnSecFloatIndex.AllowDBNull = false
                Me.columnSecFloatIndex.MaxLength = 15
                Me.columnFrequency.AllowDBNull = false
                Me.columnDayCountBasis.AllowDBNull = false
                Me.columnSecondPrincipal.AllowDBNull = false
                Me.columnSecondCurrency.AllowDBNull = false
                ' SecondCurrency and CallPut take at most 4 characters, DerType 3 and
                ' DigitalBarrierInOut 5. Longer input fails on assignment, whether through the
                ' typed row, ItemArray or AddLorvoVexMasterExtRow.
                Me.columnSecondCurrency.MaxLength = 4
                Me.columnValCode.AllowDBNull = false
                Me.columnValCode.MaxLength = 50
                Me.columnWSPrice.AllowDBNull = false
                Me.columnCallPut.AllowDBNull = false
                Me.columnCallPut.MaxLength = 4
                Me.columnDerType.AllowDBNull = false
                Me.columnDerType.MaxLength = 3
                Me.columnUnderlyingAsset.AllowDBNull = false
                Me.columnUnderlyingAsset.MaxLength = 50
                Me.columnCapValue.AllowDBNull = false
                Me.columnFloorValue.AllowDBNull = false
                Me.columnDigitalBarrierInOut.AllowDBNull = false
                Me.columnDigitalBarrierInOut.MaxLength = 5
                Me.columnSwapExRate.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnMstRefPrice.AllowDBNull = false
                Me.columnAutoIncomeWithdrawal.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtRow() As LorvoVexMasterExtRow
                ' The returned row is detached and every column is DBNull. Set all columns before
                ' passing it to AddLorvoVexMasterExtRow.
                Return CType(Me.NewRow,LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is a LorvoVexMasterExtRow. This is why the casts in
                ' Item, the row events and FindByqMasterIDqEventTrxID always succeed for rows made
                ' by this table.
                Return New LorvoVexMasterExtRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' GetRowType tells the base DataTable which row class this table uses. It must
                ' name the same class that NewRowFromBuilder creates.
                Return GetType(LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers of the plain RowChanged event see each
                ' change before the typed LorvoVexMasterExtRowChanged event is raised.
                MyBase.OnRowChanged(e)
                ' When no typed handler is attached, no typed event arguments are built.
                If (Not (Me.LorvoVexMasterExtRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanged(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied. If a base RowChanging handler
                ' throws, this method exits before the typed event is raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanging(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is already deleted, so typed handlers that read its
                ' columns in the default version get an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleted(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted, so typed handlers can still
                ' read its values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleting(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' Rows.Remove deletes the row and accepts that change at once, so no pending
                ' delete remains for the row. Passing a row that is not in this table throws.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
