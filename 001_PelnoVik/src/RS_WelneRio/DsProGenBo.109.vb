' Keeps one row per pair of qMasterID and qEventTrxID, with 23 fixed-type columns of rates,
' indexes, codes and prices, as a typed table inside DsProGenBo. InitClass builds the columns, the
' composite primary key and the per-column limits. InitVars rebinds the column fields by name when
' Clone makes a copy, and the column properties return those fields. A row is made by NewRow,
' which yields a LorvoVexMasterExtRow through NewRowFromBuilder, then filled and added through
' AddLorvoVexMasterExtRow; string lengths are checked as values are set, and the null and key
' rules when the row is added. FindByqMasterIDqEventTrxID looks rows up by the key pair, and the
' four row-event overrides pass each base notification on as a typed event.
Imports System.ComponentModel

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet

    Partial Public Class LorvoVexMasterExtDataTable
        Inherits TypedTableBase(Of LorvoVexMasterExtRow)

        ''' <summary>
        ''' Each column property returns the field that InitClass creates and InitVars rebinds, so
        ''' it is the same DataColumn object held in Columns. It can be used as a row indexer key
        ''' without a lookup by name.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FixedRateColumn() As DataColumn
            Get
                Return Me.columnFixedRate
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SecFixedRateColumn() As DataColumn
            Get
                Return Me.columnSecFixedRate
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FloatRateColumn() As DataColumn
            Get
                Return Me.columnFloatRate
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FloatIndexColumn() As DataColumn
            Get
                Return Me.columnFloatIndex
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SecFloatIndexColumn() As DataColumn
            Get
                Return Me.columnSecFloatIndex
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FrequencyColumn() As DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DayCountBasisColumn() As DataColumn
            Get
                Return Me.columnDayCountBasis
            End Get
        End Property

        ''' <summary>
        ''' SecondPrincipal is the only Decimal column; the other amounts and rates are Double, so
        ''' this value keeps exact decimal digits while the others follow floating-point rounding.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SecondPrincipalColumn() As DataColumn
            Get
                Return Me.columnSecondPrincipal
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SecondCurrencyColumn() As DataColumn
            Get
                Return Me.columnSecondCurrency
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ValCodeColumn() As DataColumn
            Get
                Return Me.columnValCode
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property WSPriceColumn() As DataColumn
            Get
                Return Me.columnWSPrice
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CallPutColumn() As DataColumn
            Get
                Return Me.columnCallPut
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DerTypeColumn() As DataColumn
            Get
                Return Me.columnDerType
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
            Get
                Return Me.columnUnderlyingAsset
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CapValueColumn() As DataColumn
            Get
                Return Me.columnCapValue
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FloorValueColumn() As DataColumn
            Get
                Return Me.columnFloorValue
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DigitalBarrierInOutColumn() As DataColumn
            Get
                Return Me.columnDigitalBarrierInOut
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SwapExRateColumn() As DataColumn
            Get
                Return Me.columnSwapExRate
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property MstRefPriceColumn() As DataColumn
            Get
                Return Me.columnMstRefPrice
            End Get
        End Property

        ''' <summary>
        ''' AutoIncomeWithdrawal is typed Short, so it holds only values from -32768 to 32767, and
        ''' the matching parameter of AddLorvoVexMasterExtRow has the same range.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AutoIncomeWithdrawalColumn() As DataColumn
            Get
                Return Me.columnAutoIncomeWithdrawal
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count still counts rows marked Deleted until AcceptChanges removes them, so Count
        ''' can exceed the number of live rows. Browsable(False) keeps the property out of designer
        ''' property grids.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1; any other index makes the Rows indexer throw.
        ''' Rows marked Deleted are still returned here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtRow
            Get
                Return CType(Me.Rows(index), LorvoVexMasterExtRow)
            End Get
        End Property





        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
            ' The row must come from this table's NewLorvoVexMasterExtRow. A row that belongs to
            ' another table, or one already added, is rejected. The null and key rules are checked
            ' here too.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, taking every column value in the order in
        ''' which InitClass adds the columns, and returns the row now attached to the table.
        ''' Example: after a call with qMasterID "M1" and qEventTrxID "E1", a second call with the
        ''' same pair throws a ConstraintException from Constraint1, and the table keeps only the
        ''' first row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddLorvoVexMasterExtRow(ByVal qMasterID As String, ByVal qEventTrxID As String, ByVal FixedRate As Double, ByVal SecFixedRate As Double, ByVal FloatRate As Double, ByVal FloatIndex As String, ByVal SecFloatIndex As String, ByVal Frequency As Integer, ByVal DayCountBasis As Integer, ByVal SecondPrincipal As Decimal, ByVal SecondCurrency As String, ByVal ValCode As String, ByVal WSPrice As Double, ByVal CallPut As String, ByVal DerType As String, ByVal UnderlyingAsset As String, ByVal CapValue As Double, ByVal FloorValue As Double, ByVal DigitalBarrierInOut As String, ByVal SwapExRate As Double, ByVal fPriceMultiple As Double, ByVal MstRefPrice As Double, ByVal AutoIncomeWithdrawal As Short) As LorvoVexMasterExtRow
            ' NewRow returns a detached row, which is not in the table until Rows.Add below.
            Dim rowLorvoVexMasterExtRow As LorvoVexMasterExtRow = CType(Me.NewRow, LorvoVexMasterExtRow)
            ' ItemArray assigns by position, so this array must keep the column order of
            ' InitClass. If FixedRate and SecFixedRate swapped places here, each value would land
            ' in the other column with no error, because both are Double.
            Dim columnValuesArray() As Object =
                    {qMasterID, qEventTrxID, FixedRate, SecFixedRate, FloatRate, FloatIndex, SecFloatIndex, Frequency,
                     DayCountBasis, SecondPrincipal, SecondCurrency, ValCode, WSPrice, CallPut, DerType, UnderlyingAsset,
                     CapValue, FloorValue, DigitalBarrierInOut, SwapExRate, fPriceMultiple, MstRefPrice,
                     AutoIncomeWithdrawal}
            ' Each value is converted and checked against MaxLength as it is set, so a qEventTrxID
            ' of 20 characters fails here, before the row is added. A string passed as Nothing
            ' leaves its column without a usable value, and Rows.Add then rejects the row because
            ' no column allows DBNull.
            rowLorvoVexMasterExtRow.ItemArray = columnValuesArray
            ' The null and unique-key rules are checked here. If Add throws, the row stays
            ' detached and the table's rows are unchanged.
            Me.Rows.Add(rowLorvoVexMasterExtRow)
            Return rowLorvoVexMasterExtRow
        End Function

        ''' <summary>
        ''' Rows.Find uses the table's PrimaryKey, which Constraint1 sets to qMasterID then
        ''' qEventTrxID, so the two values must be passed in that order. The result is Nothing when
        ''' no row matches, and string matching follows the table's CaseSensitive setting.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqMasterIDqEventTrxID(ByVal qMasterID As String, ByVal qEventTrxID As String) _
            As LorvoVexMasterExtRow
            Return CType(Me.Rows.Find(New Object() {qMasterID, qEventTrxID}), LorvoVexMasterExtRow)
        End Function

        ''' <summary>
        ''' The result is declared as DataTable; callers cast it back to LorvoVexMasterExtDataTable
        ''' to reach the typed members.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema, meaning columns and constraints, without any rows,
            ' into the table that CreateInstance builds.
            Dim cln As LorvoVexMasterExtDataTable = CType(MyBase.Clone, LorvoVexMasterExtDataTable)
            ' Makes the copy's column fields refer to the columns in the copy's own Columns
            ' collection, so the column properties of the copy return its columns.
            cln.InitVars()
            Return cln
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy create their new table through this method, so the copy is a
            ' LorvoVexMasterExtDataTable whose rows are typed as well.
            Return New LorvoVexMasterExtDataTable()
        End Function

        ''' <summary>
        ''' Finds each column by name instead of creating it, so the columns must already exist. A
        ''' name that is missing from Columns leaves the matching field Nothing, and its column
        ''' property then returns Nothing; the names here must stay identical to those in InitClass.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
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

        ''' <summary>
        ''' Each DataColumn gets Nothing as its expression, so no column is computed.
        ''' MappingType.Element makes each value an XML element when the table is written as XML.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            ' The order in which columns are added here fixes their positions in ItemArray, which
            ' AddLorvoVexMasterExtRow depends on.
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
            ' Columns.Add gives each column the next ordinal, so qMasterID is column 0 and
            ' AutoIncomeWithdrawal, the last one added, is column 22.
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnFloatRate = New DataColumn("FloatRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatRate)
            Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing,
                                                      MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnSecondCurrency = New DataColumn("SecondCurrency", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondCurrency)
            Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnCallPut = New DataColumn("CallPut", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCallPut)
            Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            Me.columnUnderlyingAsset = New DataColumn("UnderlyingAsset", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderlyingAsset)
            Me.columnCapValue = New DataColumn("CapValue", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCapValue)
            Me.columnFloorValue = New DataColumn("FloorValue", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorValue)
            Me.columnDigitalBarrierInOut = New DataColumn("DigitalBarrierInOut", GetType(String), Nothing,
                                                          MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitalBarrierInOut)
            Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSwapExRate)
            Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnMstRefPrice = New DataColumn("MstRefPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMstRefPrice)
            Me.columnAutoIncomeWithdrawal = New DataColumn("AutoIncomeWithdrawal", GetType(Short), Nothing,
                                                           MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoIncomeWithdrawal)
            ' Passing True makes Constraint1 the primary key as well as a unique constraint, and
            ' that key is what Rows.Find in FindByqMasterIDqEventTrxID searches. Uniqueness
            ' applies to the pair: ("M1","E1") and ("M1","E2") can both exist, but a second
            ' ("M1","E1") cannot.
            Me.Constraints.Add(
                New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterID, Me.columnqEventTrxID}, True))
            ' No column here allows DBNull and none has a default value. A row from
            ' NewLorvoVexMasterExtRow must therefore have every column set before it is added.
            Me.columnqMasterID.AllowDBNull = False
            ' MaxLength limits string length in characters: qMasterID may hold up to 100 and
            ' qEventTrxID up to 19.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqEventTrxID.AllowDBNull = False
            Me.columnqEventTrxID.MaxLength = 19
            ' Numeric columns carry no range limit here, only the null rule, so 0 or a negative
            ' rate is accepted like any other value.
            Me.columnFixedRate.AllowDBNull = False
            Me.columnSecFixedRate.AllowDBNull = False
            Me.columnFloatRate.AllowDBNull = False
            Me.columnFloatIndex.AllowDBNull = False
            Me.columnFloatIndex.MaxLength = 15
            Me.columnSecFloatIndex.AllowDBNull = False
            Me.columnSecFloatIndex.MaxLength = 15
            Me.columnFrequency.AllowDBNull = False
            Me.columnDayCountBasis.AllowDBNull = False
            Me.columnSecondPrincipal.AllowDBNull = False
            Me.columnSecondCurrency.AllowDBNull = False
            ' SecondCurrency and CallPut share a limit of 4 characters. DerType, at 3, is the
            ' tightest limit in the table, and DigitalBarrierInOut allows 5.
            Me.columnSecondCurrency.MaxLength = 4
            Me.columnValCode.AllowDBNull = False
            Me.columnValCode.MaxLength = 50
            Me.columnWSPrice.AllowDBNull = False
            Me.columnCallPut.AllowDBNull = False
            Me.columnCallPut.MaxLength = 4
            Me.columnDerType.AllowDBNull = False
            Me.columnDerType.MaxLength = 3
            Me.columnUnderlyingAsset.AllowDBNull = False
            Me.columnUnderlyingAsset.MaxLength = 50
            Me.columnCapValue.AllowDBNull = False
            Me.columnFloorValue.AllowDBNull = False
            Me.columnDigitalBarrierInOut.AllowDBNull = False
            Me.columnDigitalBarrierInOut.MaxLength = 5
            Me.columnSwapExRate.AllowDBNull = False
            Me.columnfPriceMultiple.AllowDBNull = False
            Me.columnMstRefPrice.AllowDBNull = False
            Me.columnAutoIncomeWithdrawal.AllowDBNull = False
        End Sub

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewLorvoVexMasterExtRow() As LorvoVexMasterExtRow
            ' The new row is detached and belongs to this table. It only becomes part of the table
            ' through AddLorvoVexMasterExtRow, and it has to be filled completely before that call.
            Return CType(Me.NewRow, LorvoVexMasterExtRow)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds its rows through this method. That is why the casts to
            ' LorvoVexMasterExtRow in AddLorvoVexMasterExtRow and NewLorvoVexMasterExtRow succeed.
            Return New LorvoVexMasterExtRow(builder)
        End Function

        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            ' The reported row type must match the type created in NewRowFromBuilder, so that row
            ' arrays and the typed enumeration use LorvoVexMasterExtRow.
            Return GetType(LorvoVexMasterExtRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before the typed
        ''' LorvoVexMasterExtRowChanged handlers do.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' LorvoVexMasterExtRowChangedEvent is the hidden delegate field that Visual Basic creates
            ' for the event. It is Nothing while no handler is attached.
            If (Not (Me.LorvoVexMasterExtRowChangedEvent) Is Nothing) Then
                ' e.Action carries the DataRowAction, such as Add or Change, that caused the
                ' notification, so one handler can tell a new row from an edited one.
                RaiseEvent LorvoVexMasterExtRowChanged(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row, LorvoVexMasterExtRow), _
                                                                                          e.Action))
            End If
        End Sub

        ''' <summary>
        ''' RowChanging is raised before the edit is committed. An exception thrown by a handler of
        ''' either the base or the typed event propagates to the code that made the edit.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' When no typed handler is attached, this check skips building the
            ' LorvoVexMasterExtRowChangeEvent argument.
            If (Not (Me.LorvoVexMasterExtRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtRowChanging(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row, LorvoVexMasterExtRow), _
                                                                                           e.Action))
            End If
        End Sub

        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so reading its current values in
        ''' a typed Deleted handler throws DeletedRowInaccessibleException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexMasterExtRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtRowDeleted(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row, LorvoVexMasterExtRow), _
                                                                                          e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Deleting is raised while the row still holds its values, so handlers that need the
        ''' column data use this event rather than the Deleted one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexMasterExtRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexMasterExtRowDeleting(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row, LorvoVexMasterExtRow), _
                                                                                           e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and drops it at once, as Delete followed by AcceptChanges on
        ''' that row would. No Deleted row is left for a later database update, and Count drops
        ''' right away. The Deleting and Deleted overrides above are raised during the removal.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
End Namespace
