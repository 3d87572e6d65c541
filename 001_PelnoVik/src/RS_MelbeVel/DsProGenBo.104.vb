' Typed row classes nested in the DsProGenBo data set give named, typed access to the result rows
' of several queries. A row's constructor casts its owning table to the matching typed table and
' keeps it in a field. Every property then reads or writes one cell through that table's column
' object instead of looking the column up by name. Some getters catch InvalidCastException and
' rethrow it as StrongTypingException naming the column, while others let the cast error escape
' unchanged. Where Is...Null and Set...Null helpers exist, callers check the Is...Null function
' before reading the property, because a DBNull cell cannot be cast to Decimal, String or Date.
Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetTrnTotFVCostByFundByDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the TotFaceValue cell through the column object held by
        ''' tablepGetTrnTotFVCostByFundByDate. A stored Decimal comes back as is. A DBNull cell
        ''' makes CType throw InvalidCastException, which the Catch turns into
        ''' StrongTypingException, so call IsTotFaceValueNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The new exception names both column and table and carries the caught
                    ' exception as its inner exception, so handlers still see the original cast
                    ' failure. Only InvalidCastException is translated; any other exception from
                    ' the indexer passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotFaceValue' in table 'pGetTrnTotFVCostByFundByDate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, which applies the column's
                ' constraints and raises the table's ColumnChanging and ColumnChanged events. A
                ' Decimal cannot hold DBNull, so clearing the cell is done with
                ' SetTotFaceValueNull rather than through this setter.
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCostFCNull() As Boolean
            ' Returns True when TotCostFC holds DBNull. Passing the DataColumn object rather than
            ' a column name avoids a lookup by name on every call.
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCostFCNull()
            ' Writes Convert.DBNull, which is DBNull.Value, so IsTotCostFCNull returns True
            ' afterwards. Like any cell assignment this raises the column change events, and
            ' System.Data rejects it if the column does not allow nulls.
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotFaceValueNull() As Boolean
            ' Guard for TotFaceValue: when this returns True, reading TotFaceValue throws
            ' StrongTypingException instead of giving a number.
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotFaceValueNull()
            ' Example: after SetTotFaceValueNull, IsTotFaceValueNull gives True and TotFaceValue
            ' throws. Assigning TotFaceValue = 0D afterwards makes IsTotFaceValueNull False again,
            ' with zero stored as a real value distinct from an empty cell.
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetMVFCByAssetClassRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once by the constructor and not reassigned in this class. All accessors reach
        ''' TotMVColumn and qAssetClassColumn through it.
        ''' </summary>
        Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can build these rows; System.Data supplies the
        ''' DataRowBuilder when the table creates a row. MyBase.New has to run first because
        ''' Me.Table, which the next line reads, is only available after the base DataRow is
        ''' initialised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casting Me.Table once here lets every property use the typed column fields without
            ' repeating the cast. If the builder belongs to a different table type, this line
            ' throws InvalidCastException before the row is usable.
            Me.tablepGetMVFCByAssetClass = CType(Me.Table,pGetMVFCByAssetClassDataTable)
        End Sub
        
        ''' <summary>
        ''' Decimal total carried by the row. Reads and writes behave as in TotFaceValue: a DBNull
        ''' cell raises StrongTypingException naming 'TotMV', and a write goes through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.TotMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Reached whenever the TotMV cell is DBNull, because CType cannot convert
                    ' DBNull to Decimal.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMV' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String getter is guarded as well. Visual Basic's CType from a DBNull object to
        ''' String throws InvalidCastException rather than returning Nothing, so an unset cell
        ''' raises StrongTypingException here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMVNull() As Boolean
            ' Checks TotMV independently of qAssetClass, so a row may have a total with no asset
            ' class, or the reverse.
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.TotMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMVNull()
            ' After this call, TotMV throws on read until a Decimal is assigned again. qAssetClass
            ' is left as it was.
            Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            ' True when qAssetClass is DBNull. In that case qAssetClass throws while TotMV can
            ' still read normally, provided IsTotMVNull is False.
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.qAssetClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' Clears only the asset class cell by writing DBNull through the same indexer path as
            ' a normal assignment, so the column change events fire here as well.
            Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnFundBrokerExpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table captured in the constructor; CummAmount and qCPCode both read their column
        ''' objects through this field.
        ''' </summary>
        Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to pLorvoVexPositionTrnFundBrokerExpDataTable. A row built by
            ' any other table type fails here with InvalidCastException.
            Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(Me.Table,pLorvoVexPositionTrnFundBrokerExpDataTable)
        End Sub
        
        ''' <summary>
        ''' Decimal running amount. DBNull on read is translated into StrongTypingException naming
        ''' this table, so callers can tell it apart from the same-named column of the ComBroker
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    ' CType unboxes the stored Decimal. Any other stored type that cannot convert
                    ' also lands in the Catch below.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnFundBrokerExp' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike CummAmount, this getter has no Try, and the class offers no IsqCPCodeNull or
        ''' SetqCPCodeNull. A DBNull cell therefore surfaces as a plain InvalidCastException from
        ''' CType, which a handler written for StrongTypingException will not catch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                ' Writes the counterparty code through the indexer. No helper in this class sets
                ' it to DBNull.
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' The only null check in this row, and it covers just CummAmount.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' Example: on a row with CummAmount = 1500.25D, calling this makes IsCummAmountNull
            ' return True and CummAmount throw StrongTypingException, while qCPCode still reads
            ' its stored string.
            Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnComBrokerExpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same layout as the fund-broker row above: CummAmount is guarded and has null helpers,
        ''' while qCPCode is read without a guard.
        ''' </summary>
        Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the row builder belongs to
            ' pLorvoVexPositionTrnComBrokerExpDataTable.
            Me.tablepLorvoVexPositionTrnComBrokerExp = CType(Me.Table,pLorvoVexPositionTrnComBrokerExpDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter is guarded like the fund-broker version, but its StrongTypingException names
        ''' table 'pLorvoVexPositionTrnComBrokerExp'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnComBrokerExp' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try here, so a DBNull counterparty code raises InvalidCastException directly rather
        ''' than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' Call this before CummAmount on any row whose amount may be missing. It does not
            ' cover qCPCode.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' Makes CummAmount read as missing. Assigning a Decimal through CummAmount later
            ' restores it.
            Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_TaxGainsDisposalByFundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cast from Me.Table in the constructor. Its four columns each have a
        ''' guarded property and a null helper pair.
        ''' </summary>
        Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This row binds to sp_TaxGainsDisposalByFundDataTable; any other table type fails
            ' this cast.
            Me.tablesp_TaxGainsDisposalByFund = CType(Me.Table,sp_TaxGainsDisposalByFundDataTable)
        End Sub
        
        ''' <summary>
        ''' Date is a reserved word in Visual Basic, so the property carries a leading underscore
        ''' while the column and the error message keep the name 'Date'. A DBNull cell throws
        ''' StrongTypingException, so check Is_DateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String property. Because every column here has its own null pair, a row with
        ''' FundCode set and Total empty reads FundCode normally and throws only when Total is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written exactly like FundCode. A missing value shows up as
        ''' StrongTypingException naming 'RptGrp'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RptGrp' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Total is a Double, so it holds a binary floating-point value. A figure such as 0.1 is
        ''' stored approximately here, unlike the Decimal amounts in the other rows of this data
        ''' set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    ' CType converts the boxed cell to Double. DBNull cannot convert, so it falls
                    ' into the Catch.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_DateNull() As Boolean
            ' The helper names follow the property's underscore form, Is_DateNull and
            ' Set_DateNull, while the column used is still DateColumn.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_DateNull()
            ' After this call, _Date throws until a Date is assigned again. The other three
            ' columns are unaffected.
            Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            ' True when FundCode is DBNull. FundCode's getter throws in exactly that case.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            ' Writes DBNull to FundCode alone. Constraints on the column, such as not allowing
            ' nulls, are applied by System.Data at this assignment.
            Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRptGrpNull() As Boolean
            ' Guard for RptGrp, independent of the other columns of the row.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRptGrpNull()
            ' Clears RptGrp. The row's change events fire as for any cell write.
            Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            ' Use before Total: a True result means reading Total would raise
            ' StrongTypingException.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            ' Example: with Total = 12.5, calling this makes IsTotalNull True, and Total then
            ' throws until a new Double is assigned.
            Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearStartRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds a single column, YearStart, read through this typed table field.
        ''' </summary>
        Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Binds this row to sp_GetFinYearStartDataTable; a builder from another table type
            ' fails here.
            Me.tablesp_GetFinYearStart = CType(Me.Table,sp_GetFinYearStartDataTable)
        End Sub
        
        ''' <summary>
        ''' The only value in this row. DBNull raises StrongTypingException, so a caller expecting
        ''' no result date checks IsYearStartNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFinYearStart.YearStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearStart' in table 'sp_GetFinYearStart' is DBNull.", e)
                End Try
            End Get
            Set
                ' The stored Date keeps any time-of-day part it carries; nothing here truncates
                ' it.
                Me(Me.tablesp_GetFinYearStart.YearStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearStartNull() As Boolean
            ' True when YearStart holds DBNull, in which case reading YearStart throws.
            Return Me.IsNull(Me.tablesp_GetFinYearStart.YearStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearStartNull()
            ' Clears the single cell, leaving the row with no usable value until a Date is
            ' assigned.
            Me(Me.tablesp_GetFinYearStart.YearStartColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearEndRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Single-column counterpart of the year-start row, holding YearEnd.
        ''' </summary>
        Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Binds this row to sp_GetFinYearEndDataTable; a builder from any other table type
            ' fails this cast.
            Me.tablesp_GetFinYearEnd = CType(Me.Table,sp_GetFinYearEndDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded like YearStart. A DBNull YearEnd raises StrongTypingException naming table
        ''' 'sp_GetFinYearEnd'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFinYearEnd.YearEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearEnd' in table 'sp_GetFinYearEnd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearEndNull() As Boolean
            ' Returns True when YearEnd holds DBNull.
            Return Me.IsNull(Me.tablesp_GetFinYearEnd.YearEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearEndNull()
            ' After this call, IsYearEndNull is True and YearEnd throws on read.
            Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexSettlementMasterDetailSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table for settlement rows. Unlike the rows above, none of its columns has an
        ''' Is...Null or Set...Null helper.
        ''' </summary>
        Private tablepLorvoVexSettlementMasterDetailSelect As pLorvoVexSettlementMasterDetailSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast binds this row to pLorvoVexSettlementMasterDetailSelectDataTable. Any other
            ' table type fails here.
            Me.tablepLorvoVexSettlementMasterDetailSelect = CType(Me.Table,pLorvoVexSettlementMasterDetailSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try in any getter of this row: a DBNull cell in any column throws a plain
        ''' InvalidCastException from CType rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Transaction identifier read straight from the cell; DBNull is not translated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cell read by CType. DBNull here throws InvalidCastException, and this class
        ''' offers no way to test for it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal settlement amount, read and written without a guard like the other columns of
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fund code for the settlement, read without a guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String read and write of the bank account column, following the same unguarded
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same property name as on the broker rows, but it reads this table's own qCPCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name of the user recorded on the row, read without a null guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Entry date of the row. A read of DBNull fails with InvalidCastException, as for
        ''' SettleDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed lookup table behind this row. Its four columns are all read without guards or null
        ''' helpers.
        ''' </summary>
        Private tablepLorvoVexPositionTrnLookUp As pLorvoVexPositionTrnLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to pLorvoVexPositionTrnLookUpDataTable. A row built by any other
            ' table type fails here.
            Me.tablepLorvoVexPositionTrnLookUp = CType(Me.Table,pLorvoVexPositionTrnLookUpDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded String read. A DBNull identifier raises InvalidCastException at this CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date read straight from the cell. No IsAccDateNull exists, so callers rely on the column
        ''' holding a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.AccDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fund code of the looked-up transaction, read and written through this row's own column
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal per-unit value. A write goes through the indexer with the usual column change
        ''' events, and a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.UnitFaceValueColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
