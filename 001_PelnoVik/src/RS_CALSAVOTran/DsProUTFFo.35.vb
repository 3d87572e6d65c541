' Holds a strongly typed table of 24 columns whose rows carry per-distribution income figures
' keyed by qDistTrnID, plus an optional fund name. InitClass builds the schema: it creates each
' column with its type, adds them in a fixed order, makes qDistTrnID the primary key, and sets the
' null and length limits. InitVars later rebinds the column fields by name, and Clone relies on it
' after copying the schema. Rows are made through NewRow, which the base table routes to
' NewRowFromBuilder so every row has the typed row class, and the long Add overload fills a new
' row by position in that same column order. The four row-change overrides pass each base
' notification on as a matching typed event after the base handlers have run.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
            Inherits Global.System.Data.TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
            
            ''' <summary>
            ''' Returns the column object, not a row value, for indexing rows or building filter
            ''' expressions. It is Nothing until InitClass or InitVars has set the field. After
            ''' Clone it points at the copy's own column only because Clone calls InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignTaxationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property
            
            ''' <summary>
            ''' Hands back the cached Decimal column. It rejects DBNull, so each row must carry an
            ''' explicit amount here, with zero passed rather than left unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonAllowableExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property
            
            ''' <summary>
            ''' Another cached Decimal column under the not-null rule. No scale or range limit is
            ''' set on it, so any Decimal value is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonTaxableIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property
            
            ''' <summary>
            ''' Cached Decimal column. Like every amount column in this table, it must hold a value
            ''' before the row can be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Cached Decimal column, non-nullable. Nothing in this table computes it from the
            ''' other amount columns, so callers supply it directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Cached String column limited to one character. A value such as "AB" is rejected
            ''' while "A" is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Cached String column, non-nullable and limited to 20 characters, the same limit as
            ''' qDistTrnID, qFIDEventID and qUTFEventID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Cached String column, non-nullable, at most 20 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFEventID
                End Get
            End Property
            
            ''' <summary>
            ''' Cached String column limited to two characters. "AB" fits, "ABC" is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' Cached String column that rejects DBNull and allows up to 1000 characters.
                    ' Rows with no remark need an empty string rather than a null.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' Cached String column, non-nullable, at most 50 characters.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Cached Date column that rejects DBNull. The long Add overload takes a
                    ' non-nullable Date for it, so a value is always supplied on that path.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Cached String column of up to 350 characters. It is the one column here that
                    ' accepts DBNull, so readers must check for null before using it.
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not
            ''' been accepted, so it can exceed the number of live rows. Browsable(false) hides it
            ''' from property browsers.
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
            ''' Casts the row at the zero-based index to the typed row. An index below 0, or at or
            ''' past Count, throws. A Deleted row is still returned, but reading its current values
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As tmpUTFDailyIncomeWithFundNameRow
                Get
                    Return CType(Me.Rows(index),tmpUTFDailyIncomeWithFundNameRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change to a row is applied, with the typed row and its
            ''' DataRowAction. An exception thrown by a handler escapes the operation that triggered
            ''' it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeWithFundNameRowChanging As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the change is in place, so handlers see the row's new values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeWithFundNameRowChanged As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeWithFundNameRowDeleting As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
            
            ''' <summary>
            ''' Raised once the row is in the Deleted state. Its current values are no longer
            ''' readable there; only original values, where present, are.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tmpUTFDailyIncomeWithFundNameRowDeleted As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that must come from this table's NewRow and not yet be attached. The
            ''' checks run here: a duplicate qDistTrnID, or DBNull in any column but FundName,
            ''' throws and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddtmpUTFDailyIncomeWithFundNameRow(ByVal row As tmpUTFDailyIncomeWithFundNameRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column. The arguments are written into
            ''' ItemArray by position, so their order must match the order in which InitClass adds
            ''' the columns: index 0 is qDistTrnID and index 23 is FundName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddtmpUTFDailyIncomeWithFundNameRow( _
                        ByVal qDistTrnID As String,  _
                        ByVal qFIDEventID As String,  _
                        ByVal qMasterID As String,  _
                        ByVal ExDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal Units As Decimal,  _
                        ByVal TotalDistribution As Decimal,  _
                        ByVal DividendEqualization As Decimal,  _
                        ByVal TaxableIncome As Decimal,  _
                        ByVal LocalTaxation As Decimal,  _
                        ByVal ForeignTaxation As Decimal,  _
                        ByVal NonAllowableExp As Decimal,  _
                        ByVal NonTaxableInc As Decimal,  _
                        ByVal WTHTaxAmt As Decimal,  _
                        ByVal NetDistAmount As Decimal,  _
                        ByVal DistMethod As String,  _
                        ByVal qTrnEventTrxID As String,  _
                        ByVal qUTFEventID As String,  _
                        ByVal Status As String,  _
                        ByVal Remarks As String,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal FundName As String) As tmpUTFDailyIncomeWithFundNameRow
                ' Going through NewRow makes the row carry this table's schema and typed class
                ' before any value is set.
                Dim rowtmpUTFDailyIncomeWithFundNameRow As tmpUTFDailyIncomeWithFundNameRow = CType(Me.NewRow,tmpUTFDailyIncomeWithFundNameRow)
                ' The Decimal and Date arguments are boxed into the array. A string longer than
                ' its column's MaxLength, for example a two-character DistMethod, throws, and no
                ' row is added.
                Dim columnValuesArray() As Object = New Object() {qDistTrnID, qFIDEventID, qMasterID, ExDate, qStockCode, qFundCode, Units, TotalDistribution, DividendEqualization, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, WTHTaxAmt, NetDistAmount, DistMethod, qTrnEventTrxID, qUTFEventID, Status, Remarks, KeyInBy, KeyInDate, FundName}
                rowtmpUTFDailyIncomeWithFundNameRow.ItemArray = columnValuesArray
                ' Adding runs the unique and not-null checks and raises the Changing and Changed
                ' events with action Add. The row is returned so callers keep a typed reference.
                Me.Rows.Add(rowtmpUTFDailyIncomeWithFundNameRow)
                Return rowtmpUTFDailyIncomeWithFundNameRow
            End Function
            
            ''' <summary>
            ''' Looks up the row whose primary key equals qDistTrnID through the key index set up by
            ''' Constraint1, and returns Nothing when none matches. The key has a single column, so
            ''' the array holds one value. Matching follows the table's CaseSensitive setting, which
            ''' is off by default, so "ab" would find "AB".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDistTrnID(ByVal qDistTrnID As String) As tmpUTFDailyIncomeWithFundNameRow
                Return CType(Me.Rows.Find(New Object() {qDistTrnID}),tmpUTFDailyIncomeWithFundNameRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and copies columns and
                ' constraints but no rows.
                Dim cln As tmpUTFDailyIncomeWithFundNameDataTable = CType(MyBase.Clone,tmpUTFDailyIncomeWithFundNameDataTable)
                ' Reattaches the copy's column fields to its own columns by name. Without this
                ' step, the copy's column properties would not refer to the copy's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy create an instance of this type, which is what makes
            ''' the CType in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New tmpUTFDailyIncomeWithFundNameDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field to the column of the same name in Columns. A name that is
            ''' absent yields Nothing, so renaming a column in InitClass without matching it here
            ''' leaves that property returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqDistTrnID = MyBase.Columns("qDistTrnID")
                Me.columnqFIDEventID = MyBase.Columns("qFIDEventID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
                Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
                Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
                Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
                Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
                Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
                Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
                Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
                Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
                Me.columnDistMethod = MyBase.Columns("DistMethod")
                Me.columnqTrnEventTrxID = MyBase.Columns("qTrnEventTrxID")
                Me.columnqUTFEventID = MyBase.Columns("qUTFEventID")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnFundName = MyBase.Columns("FundName")
            End Sub
            
            ''' <summary>
            ''' Creates every column as an element-mapped column of the given type, then applies the
            ''' key and limits once all columns exist. The Add order here fixes the positions that
            ''' the long Add overload's ItemArray follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqDistTrnID = New Global.System.Data.DataColumn("qDistTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDistTrnID)
                Me.columnqFIDEventID = New Global.System.Data.DataColumn("qFIDEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFIDEventID)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTotalDistribution = New Global.System.Data.DataColumn("TotalDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnDividendEqualization = New Global.System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New Global.System.Data.DataColumn("LocalTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New Global.System.Data.DataColumn("ForeignTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New Global.System.Data.DataColumn("NonAllowableExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New Global.System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnWTHTaxAmt = New Global.System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnNetDistAmount = New Global.System.Data.DataColumn("NetDistAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnDistMethod = New Global.System.Data.DataColumn("DistMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                Me.columnqTrnEventTrxID = New Global.System.Data.DataColumn("qTrnEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnEventTrxID)
                Me.columnqUTFEventID = New Global.System.Data.DataColumn("qUTFEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFEventID)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                ' The final argument marks Constraint1 as the primary key, which Find depends on.
                ' Adding a row, or changing one, to a qDistTrnID already present raises a
                ' ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDistTrnID}, true))
                ' From here every column but FundName rejects DBNull. String columns reject values
                ' longer than their MaxLength, while the Decimal and Date columns get only the
                ' not-null rule.
                Me.columnqDistTrnID.AllowDBNull = false
                Me.columnqDistTrnID.Unique = true
                Me.columnqDistTrnID.MaxLength = 20
                Me.columnqFIDEventID.AllowDBNull = false
                Me.columnqFIDEventID.MaxLength = 20
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnExDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' The amount columns get no length or scale limit. An unset amount stays DBNull
                ' and fails these checks when the row is added.
                Me.columnUnits.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnDistMethod.AllowDBNull = false
                Me.columnDistMethod.MaxLength = 1
                Me.columnqTrnEventTrxID.AllowDBNull = false
                Me.columnqTrnEventTrxID.MaxLength = 20
                Me.columnqUTFEventID.AllowDBNull = false
                Me.columnqUTFEventID.MaxLength = 20
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 2
                Me.columnRemarks.AllowDBNull = false
                Me.columnRemarks.MaxLength = 1000
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                ' FundName is never given AllowDBNull false, so it is the single nullable column.
                Me.columnFundName.MaxLength = 350
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with DBNull in every column. It is not in Rows until passed
            ''' to AddtmpUTFDailyIncomeWithFundNameRow, and adding it unfilled fails the not-null
            ''' checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewtmpUTFDailyIncomeWithFundNameRow() As tmpUTFDailyIncomeWithFundNameRow
                Return CType(Me.NewRow,tmpUTFDailyIncomeWithFundNameRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a new row object, so NewRow and loading
            ''' paths all yield the typed row that the casts in this class depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New tmpUTFDailyIncomeWithFundNameRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it builds row arrays, such as the
            ''' result of Select.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(tmpUTFDailyIncomeWithFundNameRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first. The typed event follows with the same row and action,
                ' and the cast holds because rows here are built by NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanged(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs the base RowChanging notification first, so an exception from its handlers
                ' stops the change before the typed Changing event is raised.
                MyBase.OnRowChanging(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanging(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base notification first, then the typed Deleted event. By this point the row's
                ' current values can no longer be read.
                MyBase.OnRowDeleted(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleted(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base notification first, then the typed Deleting event while the row's values
                ' are still readable.
                MyBase.OnRowDeleting(e)
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleting(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovetmpUTFDailyIncomeWithFundNameRow(ByVal row As tmpUTFDailyIncomeWithFundNameRow)
                ' Removes the row from Rows at once instead of only marking it Deleted, so no
                ' deletion is left pending for a later data adapter update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
