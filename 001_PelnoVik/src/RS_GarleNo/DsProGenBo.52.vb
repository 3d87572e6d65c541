' Defines a typed table nested in the DsProGenBo dataset. It holds one row per pair of qEventTrxID
' and qMasterID, keyed in that order, plus twenty further columns of rates, indices, principal,
' currency, option and pricing values, and none of its columns accept null. InitClass builds the
' columns, the key and the string length limits. InitVars rebinds the cached column fields by name
' to whatever column collection the instance already has, as Clone needs. Rows enter through
' AddLorvoVexMasterExtRow, either as a prepared row or as twenty-two values assigned by ordinal,
' and are read back with Item or FindByqEventTrxIDqMasterID. Each row-event override runs the base
' handler first, then raises a typed event carrying the row and its action, but only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits TypedTableBase(Of LorvoVexMasterExtRow)
            
            
            
            
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    ' Like every Column property in this class, this returns a cached field that
                    ' only InitClass or InitVars assigns. On an instance where neither has run, it
                    ' returns Nothing.
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    ' Frequency is one of the two Integer columns, with DayCountBasis. Values
                    ' passed through AddLorvoVexMasterExtRow are converted to Integer when the
                    ' row's ItemArray is set.
                    Return Me.columnFrequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    ' SecondPrincipal is the only Decimal column; the other numeric amounts and
                    ' rates are Double.
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallPutColumn() As DataColumn
                Get
                    Return Me.columnCallPut
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
                Get
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As DataColumn
                Get
                    Return Me.columnCapValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloorValueColumn() As DataColumn
                Get
                    Return Me.columnFloorValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DigitalBarrierInOutColumn() As DataColumn
                Get
                    Return Me.columnDigitalBarrierInOut
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' The lower-case leading letter is part of the real column name
                    ' "fPriceMultiple", so lookups by name must use it exactly.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstRefPriceColumn() As DataColumn
                Get
                    Return Me.columnMstRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
                    ' It can therefore exceed the number of rows whose values can still be read.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtRow
                Get
                    ' An index outside 0 to Count minus 1 throws from the underlying row
                    ' collection. A row in the Deleted state is still returned here, but reading
                    ' its current values throws.
                    Return CType(Me.Rows(index),LorvoVexMasterExtRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' The row must come from this table, for example from NewLorvoVexMasterExtRow, and
                ' must not already be attached. Adding enforces the primary key and the non-null
                ' rules, so a duplicate key pair or an unset column throws and the row stays
                ' detached.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtRow( _
                        ByVal qMasterID As String,  _
                        ByVal qEventTrxID As String,  _
                        ByVal FixedRate As Double,  _
                        ByVal SecFixedRate As Double,  _
                        ByVal FloatRate As Double,  _
                        ByVal FloatIndex As String,  _
                        ByVal SecFloatIndex As String,  _
                        ByVal Frequency As Integer,  _
                        ByVal DayCountBasis As Integer,  _
                        ByVal SecondPrincipal As Decimal,  _
                        ByVal SecondCurrency As String,  _
                        ByVal ValCode As String,  _
                        ByVal WSPrice As Double,  _
                        ByVal CallPut As String,  _
                        ByVal DerType As String,  _
                        ByVal UnderlyingAsset As String,  _
                        ByVal CapValue As Double,  _
                        ByVal FloorValue As Double,  _
                        ByVal DigitalBarrierInOut As String,  _
                        ByVal SwapExRate As Double,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal MstRefPrice As Double) As LorvoVexMasterExtRow
                ' NewRow goes through NewRowFromBuilder, so the cast succeeds, and it gives a
                ' detached row that has the table's schema but is not yet in Rows.
                Dim rowLorvoVexMasterExtRow As LorvoVexMasterExtRow = CType(Me.NewRow,LorvoVexMasterExtRow)
                ' Array positions must match the column ordinals set in InitClass. Position 0 is
                ' qMasterID and position 1 is qEventTrxID, which is the reverse of the key order
                ' used by FindByqEventTrxIDqMasterID.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, FixedRate, SecFixedRate, FloatRate, FloatIndex, SecFloatIndex, Frequency, DayCountBasis, SecondPrincipal, SecondCurrency, ValCode, WSPrice, CallPut, DerType, UnderlyingAsset, CapValue, FloorValue, DigitalBarrierInOut, SwapExRate, fPriceMultiple, MstRefPrice}
                ' Assigning ItemArray converts each element to its column type and checks string
                ' MaxLength. A 16-character FloatIndex, for instance, is rejected against its
                ' limit of 15. A Nothing string leaves its column null, which the column's
                ' AllowDBNull rule then rejects.
                rowLorvoVexMasterExtRow.ItemArray = columnValuesArray
                ' Rows.Add checks the unique key over qEventTrxID and qMasterID. A second call
                ' with the same two strings throws a ConstraintException, and the new row is not
                ' added.
                Me.Rows.Add(rowLorvoVexMasterExtRow)
                ' The returned row is already attached with RowState Added, so callers can keep
                ' editing it through its typed properties.
                Return rowLorvoVexMasterExtRow
            End Function
            
            ''' <summary>
            ''' Pass the arguments in key order, event then master. This is the reverse of
            ''' AddLorvoVexMasterExtRow, which takes qMasterID first. Swapping them returns no row
            ''' rather than an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxIDqMasterID(ByVal qEventTrxID As String, ByVal qMasterID As String) As LorvoVexMasterExtRow
                ' Rows.Find searches the primary key index that InitClass sets up through
                ' Constraint1. A row added with qMasterID "M1" and qEventTrxID "E1" is found by
                ' calling FindByqEventTrxIDqMasterID("E1", "M1"). When nothing matches, Find
                ' returns Nothing and the cast passes that through. String comparison follows the
                ' table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID, qMasterID}),LorvoVexMasterExtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema, columns and constraints, without rows. It
                ' creates the new instance through CreateInstance, which is why the cast to this
                ' type holds.
                Dim cln As LorvoVexMasterExtDataTable = CType(MyBase.Clone,LorvoVexMasterExtDataTable)
                ' Rebinding is needed so the clone's Column properties return the clone's own
                ' column objects, looked up by name from its copied schema.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations that build a new table, such as Clone, call this so the result
                ' is this typed table and not a plain DataTable.
                Return New LorvoVexMasterExtDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name in an existing column collection, and a name that is not
                ' present returns Nothing. These names must therefore stay identical to the ones
                ' InitClass creates.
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
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of Columns.Add below sets each column's ordinal. AddLorvoVexMasterExtRow
                ' and ItemArray depend on it, so a reorder here must be mirrored there.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' MappingType.Element makes each column serialize as a child element of the row in
                ' the dataset's XML.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedRate)
                Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFixedRate)
                Me.columnFloatRate = New DataColumn("FloatRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatRate)
                Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatIndex)
                Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFloatIndex)
                Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDayCountBasis)
                Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondPrincipal)
                Me.columnSecondCurrency = New DataColumn("SecondCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondCurrency)
                Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnCallPut = New DataColumn("CallPut", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallPut)
                Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDerType)
                Me.columnUnderlyingAsset = New DataColumn("UnderlyingAsset", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingAsset)
                Me.columnCapValue = New DataColumn("CapValue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapValue)
                Me.columnFloorValue = New DataColumn("FloorValue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloorValue)
                Me.columnDigitalBarrierInOut = New DataColumn("DigitalBarrierInOut", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDigitalBarrierInOut)
                Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapExRate)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnMstRefPrice = New DataColumn("MstRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMstRefPrice)
                ' The True argument makes this constraint the table's primary key. Its column
                ' order, qEventTrxID then qMasterID, is the argument order Rows.Find expects.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID, Me.columnqMasterID}, true))
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies when a value is assigned. A 101-character qMasterID is
                ' rejected, while one of exactly 100 characters is accepted.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqEventTrxID.AllowDBNull = false
                ' qEventTrxID is capped at 19 characters, so identifiers from other sources that
                ' run longer cannot be stored in this key.
                Me.columnqEventTrxID.MaxLength = 19
                ' The numeric columns also disallow null. A row made with NewLorvoVexMasterExtRow
                ' must have every one of them set before it is added.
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
                ' SecondCurrency and CallPut share a 4-character cap, so a value such as "CALL"
                ' fits exactly.
                Me.columnSecondCurrency.MaxLength = 4
                Me.columnValCode.AllowDBNull = false
                Me.columnValCode.MaxLength = 50
                Me.columnWSPrice.AllowDBNull = false
                Me.columnCallPut.AllowDBNull = false
                Me.columnCallPut.MaxLength = 4
                Me.columnDerType.AllowDBNull = false
                ' DerType has the tightest limit in the table, three characters.
                Me.columnDerType.MaxLength = 3
                Me.columnUnderlyingAsset.AllowDBNull = false
                Me.columnUnderlyingAsset.MaxLength = 50
                Me.columnCapValue.AllowDBNull = false
                Me.columnFloorValue.AllowDBNull = false
                Me.columnDigitalBarrierInOut.AllowDBNull = false
                ' DigitalBarrierInOut allows at most five characters.
                Me.columnDigitalBarrierInOut.MaxLength = 5
                Me.columnSwapExRate.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnMstRefPrice.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtRow() As LorvoVexMasterExtRow
                ' The row is detached: changes to it do not affect the table until it is passed to
                ' AddLorvoVexMasterExtRow, and an unused row can be dropped without any cleanup.
                Return CType(Me.NewRow,LorvoVexMasterExtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is a LorvoVexMasterExtRow, which the casts in Item,
                ' NewLorvoVexMasterExtRow and the event handlers rely on.
                Return New LorvoVexMasterExtRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reporting the typed row class lets base members that allocate row arrays create
                ' arrays of LorvoVexMasterExtRow.
                Return GetType(LorvoVexMasterExtRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so plain DataTable
                ' subscribers are notified before the typed subscribers.
                MyBase.OnRowChanged(e)
                ' The check skips building the event-argument object when no typed handler is
                ' attached.
                If (Not (Me.LorvoVexMasterExtRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder only ever makes LorvoVexMasterExtRow
                    ' rows.
                    RaiseEvent LorvoVexMasterExtRowChanged(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is committed, so an exception thrown by either
                ' the base or a typed handler stops the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanging(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state. Handlers that read its current
                ' values through the typed row get a DeletedRowInaccessibleException and must ask
                ' for the original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleted(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row still holds readable current values, so handlers
                ' that need the row's data should read it here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleting(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' Unlike calling Delete on the row, Remove takes the row out of the collection at
                ' once. No Deleted state is left for AcceptChanges or RejectChanges to handle, and
                ' the Deleting and Deleted events above still fire.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
