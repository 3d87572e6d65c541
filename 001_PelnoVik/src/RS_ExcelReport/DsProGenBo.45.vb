' Defines the typed table inside the DsProGenBo data set that holds 22 columns, none of which
' accepts DBNull, keyed on the pair qEventTrxID plus qMasterID. InitClass builds the schema: it
' fixes the column order, the primary key and the string length limits. InitVars rebinds the
' column fields by name, and Clone uses it for its copy. Rows are made through NewRow, which
' routes through NewRowFromBuilder so that each one is a LorvoVexMasterExtRow. They enter through
' either AddLorvoVexMasterExtRow overload and leave through RemoveLorvoVexMasterExtRow, and each
' row event goes to the base class first and is then re-raised as a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 2 of ItemArray. The field is assigned
                    ' in InitClass and reassigned by InitVars, so on a clone it points at the
                    ' clone's own column.
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 3, which AddLorvoVexMasterExtRow fills
                    ' from its fourth argument.
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 4. Like every column here, it refuses
                    ' DBNull.
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 5. Values longer than 15 characters
                    ' are rejected when they are set.
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 6. It has the same 15-character limit
                    ' as FloatIndexColumn.
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Integer column at position 7. Its values arrive unchecked apart
                    ' from the type conversion.
                    Return Me.columnFrequency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Integer column at position 8, the only other Integer column
                    ' besides Frequency.
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the column at position 9. It is the only Decimal column in the
                    ' table; every other numeric column is Double or Integer.
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 10, limited to 4 characters. For
                    ' example, a five-character value is refused when it is assigned.
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 11, limited to 50 characters.
                    Return Me.columnValCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 12.
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallPutColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 13, limited to 4 characters.
                    Return Me.columnCallPut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 14. At 3 characters, it has the
                    ' shortest limit in the table.
                    Return Me.columnDerType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 15, limited to 50 characters.
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 16.
                    Return Me.columnCapValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloorValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 17, which directly follows CapValue in
                    ' the values array.
                    Return Me.columnFloorValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DigitalBarrierInOutColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the String column at position 18, limited to 5 characters.
                    Return Me.columnDigitalBarrierInOut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 19.
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 20. The lower-case leading letter is
                    ' part of the column name, and InitVars looks the column up by that exact
                    ' name.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the Double column at position 21, the last column in ItemArray.
                    Return Me.columnMstRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows that are marked Deleted but not yet accepted, so
                    ' this value can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count minus 1 makes the
                    ' row collection throw. A row in the Deleted state is still returned here.
                    Return CType(Me.Rows(index),LorvoVexMasterExtRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' The row must come from NewLorvoVexMasterExtRow on this table. A row that already
                ' belongs to a table is rejected. The same key and non-null rules apply as in the
                ' other overload.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow builds the row through NewRowFromBuilder, so this cast holds. The row
                ' stays detached until the Rows.Add below.
                Dim rowLorvoVexMasterExtRow As LorvoVexMasterExtRow = CType(Me.NewRow,LorvoVexMasterExtRow)
                ' The array order must match the column order that InitClass sets. For example,
                ' the eleventh entry, SecondCurrency, lands at position 10, and swapping two
                ' same-typed arguments would silently store them in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, FixedRate, SecFixedRate, FloatRate, FloatIndex, SecFloatIndex, Frequency, DayCountBasis, SecondPrincipal, SecondCurrency, ValCode, WSPrice, CallPut, DerType, UnderlyingAsset, CapValue, FloorValue, DigitalBarrierInOut, SwapExRate, fPriceMultiple, MstRefPrice}
                ' Setting ItemArray converts each value to its column's type and checks string
                ' lengths. A value that fails, such as a 20-character FloatIndex, throws here, and
                ' the row is never added.
                rowLorvoVexMasterExtRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key. A second row with the same qEventTrxID and
                ' qMasterID pair throws ConstraintException and leaves the table unchanged;
                ' otherwise the row enters in the Added state.
                Me.Rows.Add(rowLorvoVexMasterExtRow)
                ' Returns the same row object that is now in Rows, so later edits to it change the
                ' table.
                Return rowLorvoVexMasterExtRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxIDqMasterID(ByVal qEventTrxID As String, ByVal qMasterID As String) As LorvoVexMasterExtRow
                ' The key values must follow the order of the primary key columns, qEventTrxID
                ' first, which is the reverse of the parameter order in AddLorvoVexMasterExtRow. A
                ' row added with qMasterID M1 and qEventTrxID E1 is found by passing E1 and then
                ' M1. When no row matches, Find returns Nothing and this method does too.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID, qMasterID}),LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema, so the cast to the typed table holds.
                Dim cln As LorvoVexMasterExtDataTable = CType(MyBase.Clone,LorvoVexMasterExtDataTable)
                ' Rebinds the clone's column fields to the columns the clone actually holds, so
                ' that its accessor properties do not return this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same kind, for
                ' example during Clone. Returning the typed class keeps copies typed.
                Return New LorvoVexMasterExtDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. If a column with that name is absent,
                ' the lookup yields Nothing and the matching accessor property then returns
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
                ' This must list the same names InitClass adds. Renaming a column in one place but
                ' not the other leaves its field unbound.
                Me.columnMstRefPrice = MyBase.Columns("MstRefPrice")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions in ItemArray.
                ' AddLorvoVexMasterExtRow depends on it.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Adding to Columns sets the column's position. qMasterID is added first, so it is
                ' position 0 in ItemArray.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                ' FixedRate is the first numeric column. Positions 0 and 1 hold the two key
                ' strings.
                Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedRate)
                ' SecFixedRate sits right after FixedRate in the positions AddLorvoVexMasterExtRow
                ' fills.
                Me.columnSecFixedRate = New Global.System.Data.DataColumn("SecFixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFixedRate)
                Me.columnFloatRate = New Global.System.Data.DataColumn("FloatRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatRate)
                Me.columnFloatIndex = New Global.System.Data.DataColumn("FloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFloatIndex)
                Me.columnSecFloatIndex = New Global.System.Data.DataColumn("SecFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecFloatIndex)
                ' Frequency and DayCountBasis are Integer. A Double passed in their slots is
                ' converted when ItemArray is set.
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnDayCountBasis = New Global.System.Data.DataColumn("DayCountBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDayCountBasis)
                ' Decimal keeps exact base-10 values, unlike the Double columns around it.
                Me.columnSecondPrincipal = New Global.System.Data.DataColumn("SecondPrincipal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecondPrincipal)
                ' SecondCurrency starts the run of string columns from position 10 to 11.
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
                ' MstRefPrice is the last column. Its position matches the final entry in the
                ' values array of AddLorvoVexMasterExtRow.
                Me.columnMstRefPrice = New Global.System.Data.DataColumn("MstRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMstRefPrice)
                ' The third argument, true, also makes these two columns the table's PrimaryKey,
                ' which FindByqEventTrxIDqMasterID needs. Uniqueness covers the pair, so rows E1
                ' plus M1 and E1 plus M2 can coexist.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID, Me.columnqMasterID}, true))
                ' Every column refuses DBNull. A row made by NewLorvoVexMasterExtRow therefore needs
                ' all 22 fields set before it can be added.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength counts characters. A qMasterID of 27 characters is rejected when it is
                ' assigned, before the row reaches Rows.
                Me.columnqMasterID.MaxLength = 26
                Me.columnqEventTrxID.AllowDBNull = false
                ' qEventTrxID has a 19-character limit, shorter than the 26 allowed for qMasterID.
                Me.columnqEventTrxID.MaxLength = 19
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
                ' Numeric columns get no MaxLength; only the String columns carry length limits.
                Me.columnSecondCurrency.MaxLength = 4
                Me.columnValCode.AllowDBNull = false
                Me.columnValCode.MaxLength = 50
                Me.columnWSPrice.AllowDBNull = false
                Me.columnCallPut.AllowDBNull = false
                Me.columnCallPut.MaxLength = 4
                Me.columnDerType.AllowDBNull = false
                ' DerType accepts at most 3 characters, the tightest limit set here.
                Me.columnDerType.MaxLength = 3
                Me.columnUnderlyingAsset.AllowDBNull = false
                Me.columnUnderlyingAsset.MaxLength = 50
                Me.columnCapValue.AllowDBNull = false
                Me.columnFloorValue.AllowDBNull = false
                Me.columnDigitalBarrierInOut.AllowDBNull = false
                ' DigitalBarrierInOut allows 5 characters, one more than CallPut.
                Me.columnDigitalBarrierInOut.MaxLength = 5
                Me.columnSwapExRate.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnMstRefPrice.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtRow() As LorvoVexMasterExtRow
                ' The row is detached and belongs to this table's schema. It stays out of Rows
                ' until AddLorvoVexMasterExtRow is called with it, and every non-null column must be
                ' set first.
                Return CType(Me.NewRow,LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this, so every row the table creates is a LorvoVexMasterExtRow. The
                ' casts in NewLorvoVexMasterExtRow and AddLorvoVexMasterExtRow rely on that.
                Return New LorvoVexMasterExtRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, so that row arrays it
                ' builds are typed as LorvoVexMasterExtRow.
                Return GetType(LorvoVexMasterExtRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the plain RowChanged event see the
                ' change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event fires only when a handler is attached. With no subscribers, no
                ' event arguments are created.
                If (Not (Me.LorvoVexMasterExtRowChangedEvent) Is Nothing) Then
                    ' e.Row always belongs to this table, so the cast to LorvoVexMasterExtRow holds.
                    RaiseEvent LorvoVexMasterExtRowChanged(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed, so an exception from a handler
                ' can stop the change.
                MyBase.OnRowChanging(e)
                ' Mirrors OnRowChanged: the base event comes first, then the typed event, and only
                ' when a handler is attached.
                If (Not (Me.LorvoVexMasterExtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanging(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, and handlers reading its current
                ' values would fail.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleted(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleting(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' Remove takes the row out of the table at once, rather than leaving it marked
                ' Deleted, so no pending deletion remains for later change processing. Deleting
                ' and Deleted events still fire.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
