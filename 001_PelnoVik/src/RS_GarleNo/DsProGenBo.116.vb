' Typed row classes nested in the DsProGenBo dataset give named, typed access to the columns of
' several result tables: fund cost and face value totals, market value by asset class, broker
' exposure, tax gains, financial year bounds and settlement detail. Each row is created from a
' DataRowBuilder, casts its owning DataTable to the matching typed table once, and keeps it in a
' field so every accessor can reach that table's column objects. Getters convert the stored object
' to the declared type, setters write through the DataRow indexer, and Is...Null/Set...Null pairs
' test for or store DBNull. Getters wrapped in Try turn a DBNull read into StrongTypingException,
' while unwrapped getters let the conversion's InvalidCastException surface directly, so callers
' should check the Is...Null method first wherever one exists.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmRow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores DBNull.Value in the ExchgRate column; because the write goes through the DataRow
        ''' indexer it raises the table's column-change events like any other assignment, and it
        ''' fails if that column does not allow nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateNull()
            Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.ExchgRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the Mtm column currently holds DBNull; a caller should test this before
        ''' reading a typed Mtm value, since converting DBNull to a numeric type throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMtmNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn)
        End Function
        
        ''' <summary>
        ''' Clears Mtm to DBNull through the same indexer path as a normal assignment, so IsMtmNull
        ''' returns True afterwards until a real value is written back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMtmNull()
            Me(Me.tablepLorvoVexPositionTrnSelectNetProceedSCMtm.MtmColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetTrnTotFVCostByFundByDateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table, cast to its typed form once in the constructor so each accessor can use
        ''' its column objects without repeating the cast or looking columns up by name.
        ''' </summary>
        Private tablepGetTrnTotFVCostByFundByDate As pGetTrnTotFVCostByFundByDateDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly, normally the typed table's row factory, supplies
        ''' the DataRowBuilder. The base constructor must run first because it attaches the row to
        ''' its table; the cast that follows throws InvalidCastException if that table is not a
        ''' pGetTrnTotFVCostByFundByDateDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetTrnTotFVCostByFundByDate = CType(Me.Table,pGetTrnTotFVCostByFundByDateDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no Try wrapper, so reading a DBNull fund code fails with the raw
        ''' InvalidCastException from CType rather than a StrongTypingException naming the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetTrnTotFVCostByFundByDate.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the row's current version of TotCostFC. Example: after TotCostFC = 12.5D, the
        ''' getter returns 12.5; after SetTotCostFCNull, IsTotCostFCNull returns True and the getter
        ''' throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotCostFC() As Decimal
            Get
                Try 
                    ' CType from Object succeeds for a stored Decimal; for DBNull it throws the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn),Decimal)
                Catch e As InvalidCastException
                    ' Rethrows as StrongTypingException with the original exception kept as
                    ' InnerException; the message always names DBNull, whatever value actually
                    ' failed the conversion.
                    Throw New StrongTypingException("The value for column 'TotCostFC' in table 'pGetTrnTotFVCostByFundByDate' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, which applies the column's type and
                ' constraints and raises change events before the value is stored.
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as TotCostFC: a stored Decimal comes back unchanged, and DBNull ends in
        ''' StrongTypingException, so check IsTotFaceValueNull first when the value may be missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotFaceValue' in table 'pGetTrnTotFVCostByFundByDate' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Compares the column against DBNull without any conversion, so it never throws for an
        ''' empty value and is the safe guard before reading TotCostFC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCostFCNull() As Boolean
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsTotCostFCNull returns True and the TotCostFC getter throws until a
        ''' new Decimal is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCostFCNull()
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for TotFaceValue: returns True when the column holds DBNull, the one stored state
        ''' in which the getter throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull through the indexer; it fails if the TotFaceValue column does not allow
        ''' nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotFaceValueNull()
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetMVFCByAssetClassRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table for asset-class rows, cached so TotMVColumn and qAssetClassColumn are
        ''' reached without a per-access cast.
        ''' </summary>
        Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
        
        ''' <summary>
        ''' The base call binds the row to its table before the cast; a row built for any other
        ''' table type makes the CType throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetMVFCByAssetClass = CType(Me.Table,pGetMVFCByAssetClassDataTable)
        End Sub
        
        ''' <summary>
        ''' Example: a row holding 1500.25 returns 1500.25D; a row holding DBNull throws
        ''' StrongTypingException with the CType failure inside.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.TotMVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotMV' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the code properties elsewhere in this file, this string getter is wrapped, so a
        ''' DBNull asset class is reported as StrongTypingException naming qAssetClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    ' Converting DBNull to String throws InvalidCastException, which is what
                    ' routes an empty asset class into the catch.
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True for DBNull only; a zero market value is a real Decimal and gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMVNull() As Boolean
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.TotMVColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull so that IsTotMVNull returns True and reading TotMV throws until a value is
        ''' set again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMVNull()
            Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading qAssetClass when an empty asset class is possible; an empty
        ''' string is a stored value and gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into qAssetClass; afterwards the getter throws StrongTypingException until
        ''' a string is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnFundBrokerExpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table for broker exposure rows, cached by the constructor.
        ''' </summary>
        Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
        
        ''' <summary>
        ''' Binds the row through the base constructor, then casts its Table; the cast fails if the
        ''' builder came from a different table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(Me.Table,pLorvoVexPositionTrnFundBrokerExpDataTable)
        End Sub
        
        ''' <summary>
        ''' Wrapped getter: a stored Decimal is returned, and DBNull becomes StrongTypingException
        ''' naming CummAmount and pLorvoVexPositionTrnFundBrokerExp.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnFundBrokerExp' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped, so a DBNull qCPCode surfaces as the raw InvalidCastException rather than a
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for CummAmount; True only when the column holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn)
        End Function
        
        ''' <summary>
        ''' Clears CummAmount to DBNull through the indexer; IsCummAmountNull then returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnComBrokerExpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Same members as pLorvoVexPositionTrnFundBrokerExpRow but bound to its own table, so the two
        ''' row types cannot stand in for each other even though their members match.
        ''' </summary>
        Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
        
        ''' <summary>
        ''' Same construction as the fund broker row, but the cast targets
        ''' pLorvoVexPositionTrnComBrokerExpDataTable, so this row type only works with that table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnComBrokerExp = CType(Me.Table,pLorvoVexPositionTrnComBrokerExpDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads through this row's own table column; a DBNull value gives StrongTypingException
        ''' whose message names pLorvoVexPositionTrnComBrokerExp.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnComBrokerExp' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Try wrapper here either; a DBNull code fails directly in CType.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when CummAmount is DBNull; check it before reading the property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CummAmount, after which the getter throws until a Decimal is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_TaxGainsDisposalByFundRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table for tax gain rows, cached so the four column objects are reached
        ''' directly.
        ''' </summary>
        Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
        
        ''' <summary>
        ''' The base call attaches the row to its table, and the cast then needs that table to be a
        ''' sp_TaxGainsDisposalByFundDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_TaxGainsDisposalByFund = CType(Me.Table,sp_TaxGainsDisposalByFundDataTable)
        End Sub
        
        ''' <summary>
        ''' Named _Date because Date is a Visual Basic keyword; it still maps to the column named
        ''' Date. A DBNull date is reported as StrongTypingException instead of turning into a
        ''' default Date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Date' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped string getter: an empty string is returned as is, but DBNull throws
        ''' StrongTypingException naming FundCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCode' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as FundCode: only DBNull, not an empty string, makes this getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RptGrp' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Double, not Decimal like the other amounts here. Example: a stored 250.75 comes
        ''' back as 250.75 through CType; DBNull throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Total' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer assigns the Double to the column, applying the column's type and
                ' constraints.
                Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Keeps the leading underscore of the _Date property; returns True when the Date column
        ''' holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.DateColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the Date column, after which the _Date getter throws until a date is
        ''' set again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_DateNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for FundCode; an empty string gives False, and only DBNull gives True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in FundCode through the indexer, failing if the column does not allow
        ''' nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading RptGrp when a missing group is possible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRptGrpNull() As Boolean
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn)
        End Function
        
        ''' <summary>
        ''' Clears RptGrp to DBNull; IsRptGrpNull then returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRptGrpNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull; a zero Total is a stored Double and gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.TotalColumn)
        End Function
        
        ''' <summary>
        ''' After this call the Total getter throws StrongTypingException until a Double is
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearStartRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table for the single-column year-start result.
        ''' </summary>
        Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
        
        ''' <summary>
        ''' Binds the row, then casts its Table to sp_GetFinYearStartDataTable; any other table type
        ''' makes the cast throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetFinYearStart = CType(Me.Table,sp_GetFinYearStartDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull YearStart throws StrongTypingException rather than yielding a default Date, so
        ''' callers can tell a missing start from a real one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFinYearStart.YearStartColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'YearStart' in table 'sp_GetFinYearStart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFinYearStart.YearStartColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading YearStart when the result may carry no date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearStartNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetFinYearStart.YearStartColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in YearStart, so IsYearStartNull returns True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearStartNull()
            Me(Me.tablesp_GetFinYearStart.YearStartColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFinYearEndRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table for the single-column year-end result.
        ''' </summary>
        Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
        
        ''' <summary>
        ''' Same construction order as the year-start row: bind through the base constructor first,
        ''' then cast the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetFinYearEnd = CType(Me.Table,sp_GetFinYearEndDataTable)
        End Sub
        
        ''' <summary>
        ''' Mirrors YearStart: a stored Date is returned, and DBNull becomes StrongTypingException
        ''' naming YearEnd.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFinYearEnd.YearEndColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'YearEnd' in table 'sp_GetFinYearEnd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when YearEnd holds DBNull; reading the property in that state throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearEndNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetFinYearEnd.YearEndColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into YearEnd through the indexer; the getter throws until a date is set
        ''' again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearEndNull()
            Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettlementMasterDetailSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' Binds the row through the base constructor, then caches its table cast to
        ''' pLorvoVexSettlementMasterDetailSelectDataTable; a row from any other table type makes
        ''' the cast throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettlementMasterDetailSelect = CType(Me.Table,pLorvoVexSettlementMasterDetailSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the settlement properties wrap their conversion, so reading any column that
        ''' holds DBNull throws the raw InvalidCastException from CType.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull SettleDate cannot convert to Date, so the read throws instead of returning a
        ''' default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored Decimal is returned unchanged; for example, a stored 1000.00 comes back as
        ''' 1000.00D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same direct read as the other settlement columns: a string comes back as is, and DBNull
        ''' throws on conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
