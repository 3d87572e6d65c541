' Defines a strongly typed table whose rows are keyed by the pair (qMasterID, qEventTrxID) and
' carry 21 further rate, index, price, currency and option fields. InitClass builds the schema: it
' creates the 23 columns in a fixed order, makes the two key columns the primary key, forbids
' nulls in every column and caps string lengths. The column fields it fills are exposed through
' the ...Column properties, and InitVars re-binds them by name on a cloned table. Rows enter
' through AddLorvoVexMasterExtRow, either as a prebuilt row or as 23 values copied by position,
' and FindByqMasterIDqEventTrxID retrieves them by key. The base table's change and delete
' notifications are re-raised as typed events that carry the typed row.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexMasterExtDataTable
            Inherits TypedTableBase(Of LorvoVexMasterExtRow)
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn held in its field rather than looking
            ''' it up by name on every call. The field is Nothing until InitClass or InitVars has
            ''' set it, so these properties are only meaningful after the table has been
            ''' initialised.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    ' qEventTrxID is the second half of the primary key. InitClass caps it at 19
                    ' characters and disallows nulls.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As DataColumn
                Get
                    ' SecFixedRate is a Double column, and InitClass makes it non-nullable like
                    ' FixedRate and FloatRate.
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As DataColumn
                Get
                    ' FloatIndex and SecFloatIndex are strings capped at 15 characters each by
                    ' InitClass.
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    ' Frequency and DayCountBasis are stored as Integer, so they hold whole
                    ' numbers only.
                    Return Me.columnFrequency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    ' SecondPrincipal is the table's only Decimal column, which keeps exact
                    ' decimal digits rather than binary floating point.
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As DataColumn
                Get
                    ' SecondCurrency is capped at 4 characters, so a value such as "EURX1" (5
                    ' characters) is rejected when it is written to a row.
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CallPutColumn() As DataColumn
                Get
                    Return Me.columnCallPut
                End Get
            End Property
            
            ''' <summary>
            ''' DerType allows at most 3 characters and CallPut at most 4, per InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
                Get
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As DataColumn
                Get
                    Return Me.columnCapValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloorValueColumn() As DataColumn
                Get
                    Return Me.columnFloorValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DigitalBarrierInOutColumn() As DataColumn
                Get
                    ' DigitalBarrierInOut is a string capped at 5 characters.
                    Return Me.columnDigitalBarrierInOut
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstRefPriceColumn() As DataColumn
                Get
                    Return Me.columnMstRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AutoIncomeWithdrawalColumn() As DataColumn
                Get
                    ' AutoIncomeWithdrawal is typed Short, so the value passed to
                    ' AddLorvoVexMasterExtRow must fit in 16 bits.
                    Return Me.columnAutoIncomeWithdrawal
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. The value is simply the
            ''' number of rows in Rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still counts rows that have been marked deleted but not yet accepted,
                    ' because Rows.Remove takes them out only after acceptance.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row at the given position to the typed row. The cast always
            ''' succeeds because NewRowFromBuilder creates every row. An index outside 0 to Count-1
            ''' throws from the underlying Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtRow
                Get
                    Return CType(Me.Rows(index),LorvoVexMasterExtRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow... overrides below, after the base
            ''' DataTable's own untyped event has run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanging As LorvoVexMasterExtRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowChanged As LorvoVexMasterExtRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleting As LorvoVexMasterExtRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtRowDeleted As LorvoVexMasterExtRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was created by NewLorvoVexMasterExtRow and filled in. Any column
            ''' still DBNull violates the non-null rules. A key pair already present violates the
            ''' primary key constraint, so Add throws and the row stays detached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The parameters must stay in the same order as the
            ''' columns were added in InitClass, because they are copied positionally into
            ''' ItemArray.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                        ByVal MstRefPrice As Double,  _
                        ByVal AutoIncomeWithdrawal As Short) As LorvoVexMasterExtRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' is valid.
                Dim rowLorvoVexMasterExtRow As LorvoVexMasterExtRow = CType(Me.NewRow,LorvoVexMasterExtRow)
                ' Position i of this array fills column i. For example, FixedRate is third here
                ' and was also the third column added. Reordering either this list or InitClass
                ' would silently put values in the wrong columns, or fail with a type conversion
                ' error.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, FixedRate, SecFixedRate, FloatRate, FloatIndex, SecFloatIndex, Frequency, DayCountBasis, SecondPrincipal, SecondCurrency, ValCode, WSPrice, CallPut, DerType, UnderlyingAsset, CapValue, FloorValue, DigitalBarrierInOut, SwapExRate, fPriceMultiple, MstRefPrice, AutoIncomeWithdrawal}
                ' Assigning ItemArray converts each value to its column's type and checks string
                ' MaxLength. A Nothing for a string argument leaves that column at DBNull, which
                ' the non-null rule then rejects.
                rowLorvoVexMasterExtRow.ItemArray = columnValuesArray
                ' Only here is the row checked against the primary key, so a duplicate (qMasterID,
                ' qEventTrxID) pair throws at this step and the row is not returned.
                Me.Rows.Add(rowLorvoVexMasterExtRow)
                Return rowLorvoVexMasterExtRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its full primary key. Both values are required, because the key
            ''' spans two columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterIDqEventTrxID(ByVal qMasterID As String, ByVal qEventTrxID As String) As LorvoVexMasterExtRow
                ' The array order must match the primary key column order (qMasterID first, then
                ' qEventTrxID). Find returns Nothing when no row has that key, and the CType of
                ' Nothing also yields Nothing.
                Return CType(Me.Rows.Find(New Object() {qMasterID, qEventTrxID}),LorvoVexMasterExtRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but no rows. The base Clone builds the new table through
            ''' CreateInstance and copies the columns into it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cloned columns are new DataColumn objects, so the column fields copied with
                ' the object would still point at this table's columns.
                Dim cln As LorvoVexMasterExtDataTable = CType(MyBase.Clone,LorvoVexMasterExtDataTable)
                ' Re-binds every column field to the clone's own columns. Without this, the
                ' clone's ...Column properties and typed row accessors would point at the original
                ' table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base DataTable whenever it needs an empty table of the same type, as in
            ''' Clone above. Returning the typed class keeps clones typed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexMasterExtDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name already present in Columns.
            ''' A name that is missing leaves its field Nothing instead of throwing, so the names
            ''' here must match those used in InitClass exactly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are matched by name, not position, so this method does not depend on the
                ' order in which the columns were added.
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
            ''' Creates the schema from scratch. Column types, nullability and length limits set
            ''' here are what AddLorvoVexMasterExtRow and every row write are checked against.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which
                ' AddLorvoVexMasterExtRow relies on.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                ' Each column is created and added immediately, so its index equals the number of
                ' columns added before it. For example, qMasterID is 0, qEventTrxID is 1 and
                ' AutoIncomeWithdrawal is 22.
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
                Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, MappingType.Element)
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
                Me.columnDigitalBarrierInOut = New DataColumn("DigitalBarrierInOut", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDigitalBarrierInOut)
                Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSwapExRate)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnMstRefPrice = New DataColumn("MstRefPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMstRefPrice)
                Me.columnAutoIncomeWithdrawal = New DataColumn("AutoIncomeWithdrawal", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAutoIncomeWithdrawal)
                ' The final True makes this unique constraint the table's primary key. That is
                ' what lets Rows.Find in FindByqMasterIDqEventTrxID work, and it makes a repeated
                ' key pair a constraint violation.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterID, Me.columnqEventTrxID}, true))
                ' The key columns must be non-null, and a primary key requires this anyway.
                ' qMasterID is also capped at 100 characters.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqEventTrxID.AllowDBNull = false
                ' A 20-character qEventTrxID fails this limit. Keys built elsewhere must therefore
                ' stay within 19 characters.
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
                ' MaxLength applies only to string columns. The numeric columns below get just the
                ' non-null rule.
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
                ' Every column in this table is non-nullable. A row from NewLorvoVexMasterExtRow
                ' starts with DBNull in each column, so all 23 must be set before the row can be
                ' added.
                Me.columnAutoIncomeWithdrawal.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexMasterExtRow() As LorvoVexMasterExtRow
                ' The new row is detached. It is not in Rows, and not checked against constraints,
                ' until it is passed to AddLorvoVexMasterExtRow.
                Return CType(Me.NewRow,LorvoVexMasterExtRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes NewRow return the typed row. The casts in
                ' NewLorvoVexMasterExtRow, AddLorvoVexMasterExtRow and Item depend on it.
                Return New LorvoVexMasterExtRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table produces, matching the type
            ''' NewRowFromBuilder constructs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexMasterExtRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class raise its untyped RowChanged event first, then raises the typed
            ''' event with the same row and action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event field is Nothing when no handler is attached, so the wrapper object is
                ' only created when someone is listening.
                If (Not (Me.LorvoVexMasterExtRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanged(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. A handler that throws here stops the change,
            ''' since the exception passes out through the base call that started the edit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexMasterExtRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowChanging(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row has already been deleted, so handlers should read any
            ''' values they need from the Original version rather than the current one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexMasterExtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleted(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete takes effect. This covers both deletes started on the row
            ''' itself and removals through RemoveLorvoVexMasterExtRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexMasterExtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexMasterExtRowDeleting(Me, New LorvoVexMasterExtRowChangeEvent(CType(e.Row,LorvoVexMasterExtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Unlike deleting the row, which only marks it and keeps it until changes are
            ''' accepted, this takes the row out of Rows, so no deletion remains to be sent on to a
            ''' data source.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexMasterExtRow(ByVal row As LorvoVexMasterExtRow)
                ' The row must belong to this table, otherwise Remove throws. The deleting and
                ' deleted events above fire during the removal.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
