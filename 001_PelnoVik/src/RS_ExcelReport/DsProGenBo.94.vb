' Typed row classes for a dataset whose tables hold report figures: fund totals, market values by
' asset class, broker exposure sums, tax disposal totals, financial year bounds and settlement
' details. Each row class captures a reference to its own typed table once, in its constructor.
' Every accessor then reads or writes a cell by passing one of that table's column objects to the
' DataRow indexer. Getters wrapped in Try turn the cast failure on a DBNull cell into a
' StrongTypingException, so callers test the matching Is...Null function before reading.
' Set...Null subs store DBNull through the same indexer, and that is how a cell is cleared.
Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the ExchgRate cell of this row through the table reference the row holds. After
        ''' this call, DataRow.IsNull on the ExchgRate column returns True for this row until a new
        ''' value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is the marker that
            ' DataRow.IsNull tests for, so writing it is what makes the matching Is...Null check
            ' report True.
            Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.ExchgRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the Mtm cell holds DBNull. Call it before any typed read of Mtm,
        ''' because casting DBNull to a numeric type throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMtmNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the Mtm cell. A following IsMtmNull call on the same row returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMtmNull()
            Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetTrnTotFVCostByFundByDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to. It is set once in the constructor and used by every
        ''' accessor below to reach column objects directly instead of resolving columns by name on
        ''' each access.
        ''' </summary>
        Private tablepGetTrnTotFVCostByFundByDate As pGetTrnTotFVCostByFundByDateDataTable
        
        ''' <summary>
        ''' A DataRowBuilder can only be created inside System.Data, so instances of this row come
        ''' from its table's row-creation path rather than from a direct New call in application
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is filled in by the base constructor, so this cast must come after
            ' MyBase.New. The cast throws InvalidCastException if the row was built for a table of
            ' any other type.
            Me.tablepGetTrnTotFVCostByFundByDate = CType(Me.Table,pGetTrnTotFVCostByFundByDateDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try, so a DBNull qFundCode cell surfaces as the raw cast failure of
        ''' CType to String rather than as a StrongTypingException naming the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotCostFC() As Decimal
            Get
                ' If the cell holds, for example, 1250.75, the getter returns 1250.75D. If the
                ' cell holds DBNull, the Decimal cast throws InvalidCastException, which is
                ' rethrown below with the original exception as its inner exception.
                Try 
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two literal pieces join into one message that names both the column and
                    ' the table, so the caller can tell which cell was null.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotCostFC' in table 'pGetTrnTotFVCostByFundByDate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The boxed Decimal goes through the row indexer, which raises the column-change
                ' events and replaces any DBNull previously stored in the cell.
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotFaceValue() As Decimal
            Get
                ' Same pattern as TotCostFC: a stored Decimal is returned unchanged, and a DBNull
                ' cell ends in a StrongTypingException.
                Try 
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotFaceValue' in table 'pGetTrnTotFVCostByFundByDate' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for TotCostFC. For a row loaded with DBNull in that column, this returns True, and
        ''' reading TotCostFC directly would throw instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCostFCNull() As Boolean
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsTotCostFCNull returns True and the TotCostFC getter throws until a
        ''' Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCostFCNull()
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for TotFaceValue. Check it before reading, since the getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears TotFaceValue. This is independent of TotCostFC, so a row can hold one total and a
        ''' null in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotFaceValueNull()
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetMVFCByAssetClassRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference captured in the constructor and shared by the TotMV and
        ''' qAssetClass accessors.
        ''' </summary>
        Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after the base constructor has attached the row to its table. A row built for
            ' any other table type fails here with InvalidCastException.
            Me.tablepGetMVFCByAssetClass = CType(Me.Table,pGetMVFCByAssetClassDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMV() As Decimal
            Get
                Try 
                    ' Returns the stored Decimal. A DBNull cell fails the cast and is reported
                    ' through the StrongTypingException below.
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.TotMVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMV' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    ' Unlike the unwrapped string getters for qFundCode and qCPCode in this file,
                    ' this one catches the failed cast. A DBNull asset class therefore becomes a
                    ' StrongTypingException naming the column, and IsqAssetClassNull is the check
                    ' to make first.
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when TotMV holds DBNull. A caller summing market values across rows uses
        ''' this to skip or zero such rows instead of letting the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMVNull() As Boolean
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.TotMVColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into TotMV. IsTotMVNull on this row then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMVNull()
            Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for qAssetClass. Use it before reading the property, whose getter throws on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Clears the asset class cell. Afterwards the qAssetClass getter throws
        ''' StrongTypingException until a string is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnFundBrokerExpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference, set once after the base constructor runs. CummAmount and qCPCode
        ''' both reach their columns through it.
        ''' </summary>
        Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails for any table other than pLorvoVexPositionTrnFundBrokerExpDataTable.
            Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(Me.Table,pLorvoVexPositionTrnFundBrokerExpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    ' A stored Decimal comes back unchanged. A DBNull cell makes the cast throw,
                    ' and the exception is rewrapped below.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnFundBrokerExp' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' No Try here, so a DBNull qCPCode cell surfaces as the raw cast failure rather
                ' than as a StrongTypingException.
                Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' Guard for CummAmount. For example, a broker row whose sum was stored as DBNull
            ' returns True here, and reading CummAmount would throw.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' Stores DBNull in CummAmount. The qCPCode cell in the same row is left as it was.
            Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnComBrokerExpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for this row. The property names below match those of
        ''' pLorvoVexPositionTrnFundBrokerExpRow, but these accessors read only this table's
        ''' columns.
        ''' </summary>
        Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows of pLorvoVexPositionTrnFundBrokerExp cannot be cast to this type. Each row class
            ' binds only to its own table.
            Me.tablepLorvoVexPositionTrnComBrokerExp = CType(Me.Table,pLorvoVexPositionTrnComBrokerExpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    ' Same read path as the fund-level CummAmount: the stored Decimal is returned,
                    ' and DBNull ends in a StrongTypingException that names this table.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnComBrokerExp' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' Unwrapped getter. A DBNull qCPCode here is not converted into a
                ' StrongTypingException.
                Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' Returns True when this row's CummAmount cell holds DBNull. Test it before reading
            ' CummAmount.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' Clears CummAmount for this row only. IsCummAmountNull then returns True.
            Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_TaxGainsDisposalByFundRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by all four column accessors of this row and their null
        ''' helpers.
        ''' </summary>
        Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_TaxGainsDisposalByFund = CType(Me.Table,sp_TaxGainsDisposalByFundDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    ' Reads the table's DateColumn. The exception message below refers to the
                    ' column as 'Date', which is the name to search for when tracing such an
                    ' error.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    ' A stored fund code is returned as-is. DBNull is rewrapped as
                    ' StrongTypingException, so IsFundCodeNull must be checked first on rows that
                    ' may lack a fund.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_TaxGainsDisposalByFund' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp() As String
            Get
                Try 
                    ' Same null handling as FundCode: a DBNull RptGrp cell becomes a
                    ' StrongTypingException naming the column and table.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RptGrp' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    ' Total is a Double, unlike the Decimal amounts elsewhere in this file. Values
                    ' therefore follow binary floating-point rules: storing 0.1 and adding 0.2
                    ' does not give exactly 0.3.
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
            ' Checks the DateColumn cell. True means the _Date getter would throw if called.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_DateNull()
            ' Writes DBNull into DateColumn. Is_DateNull then returns True.
            Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            ' Guard for FundCode on this row.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRptGrpNull() As Boolean
            ' Guard for RptGrp. For example, a row whose group was stored as DBNull returns True
            ' here.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRptGrpNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            ' Guard for Total. Check it before reading, since the Double cast fails on DBNull.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            ' Clears Total. Total's Double value is independent of the Decimal columns in the
            ' other row classes.
            Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearStartRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by YearStart and its null helpers.
        ''' </summary>
        Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetFinYearStart = CType(Me.Table,sp_GetFinYearStartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearStart() As Date
            Get
                Try 
                    ' Returns the stored Date. If the cell holds DBNull, the Date cast throws, and
                    ' the exception is reported below as StrongTypingException.
                    Return CType(Me(Me.tablesp_GetFinYearStart.YearStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearStart' in table 'sp_GetFinYearStart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFinYearStart.YearStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearStartNull() As Boolean
            ' True when YearStart holds DBNull. Callers test this before reading YearStart,
            ' because the getter throws on DBNull.
            Return Me.IsNull(Me.tablesp_GetFinYearStart.YearStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearStartNull()
            ' Stores DBNull in YearStart. IsYearStartNull then returns True.
            Me(Me.tablesp_GetFinYearStart.YearStartColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearEndRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference used by YearEnd and its null helpers.
        ''' </summary>
        Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetFinYearEnd = CType(Me.Table,sp_GetFinYearEndDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearEnd() As Date
            Get
                Try 
                    ' Same read path as YearStart: a stored Date is returned, and DBNull ends in a
                    ' StrongTypingException naming sp_GetFinYearEnd.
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
            ' Guard for YearEnd. Check it before reading the property.
            Return Me.IsNull(Me.tablesp_GetFinYearEnd.YearEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearEndNull()
            ' Writes DBNull into YearEnd. IsYearEndNull then returns True until a Date is
            ' assigned.
            Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettlementMasterDetailSelectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails for any table other than pLorvoVexSettlementMasterDetailSelectDataTable.
            Me.tablepLorvoVexSettlementMasterDetailSelect = CType(Me.Table,pLorvoVexSettlementMasterDetailSelectDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                ' None of the getters in this class has a Try. Each one assumes its cell holds a
                ' value, and a DBNull cell surfaces as the raw cast failure.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' The Date cast fails outright if SettleDate holds DBNull. No
                ' StrongTypingException is produced here.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                ' SettleAmt is returned as the stored Decimal. Any null handling must happen
                ' before this getter is called.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                ' SettleBankAcc is read with the same unwrapped string cast as the other
                ' identifier columns in this class.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' qCPCode here belongs to the settlement table. It is a different column object
                ' from the qCPCode columns of the broker exposure tables, even though the names
                ' match.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
