Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpSecurityCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpSecurityCalsavoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpSecurityCalsavoRowChanged As TmpSecurityCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpSecurityCalsavoRowDeleting As TmpSecurityCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpSecurityCalsavoRowDeleted As TmpSecurityCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTmpSecurityCalsavoRow(ByVal row As TmpSecurityCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTmpSecurityCalsavoRow( _
                    ByVal EXT_SEC_ID As String,  _
                    ByVal SEC_NAME As String,  _
                    ByVal SEC_TYP_CD As String,  _
                    ByVal CUSIP As String,  _
                    ByVal ISSUER_CD As String,  _
                    ByVal ISSUE_CNTRY_CD As String,  _
                    ByVal ISSUE_DATE As Date,  _
                    ByVal LIST_EXCH_CD As String,  _
                    ByVal LOC_CRRNCY_CD As String,  _
                    ByVal ASSET_CRRNCY_CD As String,  _
                    ByVal TICKER As String,  _
                    ByVal MATURE_DATE As Date,  _
                    ByVal EXPIRE_DATE As Date,  _
                    ByVal CALL_DATE As Date,  _
                    ByVal COUPON_RATE As Decimal,  _
                    ByVal STRIKE_PRICE As Decimal,  _
                    ByVal NEXT_COUPON_DATE As Date,  _
                    ByVal VRDN_FREQ_CD As Integer,  _
                    ByVal RESTR_144A As String,  _
                    ByVal NON_MKTBL As String,  _
                    ByVal MKT_PRICE As Decimal,  _
                    ByVal SEDOL As String,  _
                    ByVal ISIN_NO As String,  _
                    ByVal CNTRCT_SIZE As String,  _
                    ByVal AMT_ISSUED As Decimal,  _
                    ByVal AMT_OUTST As Decimal,  _
                    ByVal DAY_BASIS As Integer,  _
                    ByVal CNVRT_PRICE As Decimal,  _
                    ByVal FIRST_PAYMENT_DATE As Date,  _
                    ByVal LAST_PAYMENT_DATE As Date,  _
                    ByVal PREV_PAYMENT_DATE As Date,  _
                    ByVal PAYMENT_FREQ As String,  _
                    ByVal ACCRUAL_TYP_CD As String,  _
                    ByVal CALC_MODEL As String,  _
                    ByVal COLLAT_POOL_TYP As String,  _
                    ByVal LIFETIME_CAP As String,  _
                    ByVal NEXT_RESET_DATE As Date,  _
                    ByVal RESET_MARGIN As Decimal,  _
                    ByVal DIV_CRRNCY_CD As String,  _
                    ByVal VOTING_RIGHTS_MULT As Decimal,  _
                    ByVal EMBEDDED_OPTION_TYPE As String,  _
                    ByVal LOT_SIZE As Decimal,  _
                    ByVal EXDIV_DATE As Date,  _
                    ByVal LIFETIME_FLOOR As Decimal,  _
                    ByVal RIC As String,  _
                    ByVal MARKET_CAP As Decimal,  _
                    ByVal CALC_EURO_TYPE As Integer,  _
                    ByVal CALC_TYPE As Integer,  _
                    ByVal CNTRY_OF_RISK As String,  _
                    ByVal UDF_FLOAT2 As Decimal,  _
                    ByVal UDF_FLOAT7 As Decimal,  _
                    ByVal RESET_LAG_DAYS As Integer,  _
                    ByVal COUPON_EOM_FLAG As String,  _
                    ByVal REG_S_FLAG As String,  _
                    ByVal CPI_REFERENCE As String,  _
                    ByVal REDEMPTION_VAL As String,  _
                    ByVal UDF_DATE1 As Date,  _
                    ByVal UDF_DATE2 As Date,  _
                    ByVal UDF_CHAR1 As String,  _
                    ByVal UDF_CHAR2 As String,  _
                    ByVal UDF_CHAR3 As String,  _
                    ByVal UDF_CHAR4 As String,  _
                    ByVal UDF_CHAR5 As String,  _
                    ByVal MKT_PRICE_DATETIME As Date,  _
                    ByVal UNIT_TRUST_ID As String) As TmpSecurityCalsavoRow
            Dim rowTmpSecurityCalsavoRow As TmpSecurityCalsavoRow = CType(Me.NewRow,TmpSecurityCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {EXT_SEC_ID, SEC_NAME, SEC_TYP_CD, CUSIP, ISSUER_CD, ISSUE_CNTRY_CD, ISSUE_DATE, LIST_EXCH_CD, LOC_CRRNCY_CD, ASSET_CRRNCY_CD, TICKER, MATURE_DATE, EXPIRE_DATE, CALL_DATE, COUPON_RATE, STRIKE_PRICE, NEXT_COUPON_DATE, VRDN_FREQ_CD, RESTR_144A, NON_MKTBL, MKT_PRICE, SEDOL, ISIN_NO, CNTRCT_SIZE, AMT_ISSUED, AMT_OUTST, DAY_BASIS, CNVRT_PRICE, FIRST_PAYMENT_DATE, LAST_PAYMENT_DATE, PREV_PAYMENT_DATE, PAYMENT_FREQ, ACCRUAL_TYP_CD, CALC_MODEL, COLLAT_POOL_TYP, LIFETIME_CAP, NEXT_RESET_DATE, RESET_MARGIN, DIV_CRRNCY_CD, VOTING_RIGHTS_MULT, EMBEDDED_OPTION_TYPE, LOT_SIZE, EXDIV_DATE, LIFETIME_FLOOR, RIC, MARKET_CAP, CALC_EURO_TYPE, CALC_TYPE, CNTRY_OF_RISK, UDF_FLOAT2, UDF_FLOAT7, RESET_LAG_DAYS, COUPON_EOM_FLAG, REG_S_FLAG, CPI_REFERENCE, REDEMPTION_VAL, UDF_DATE1, UDF_DATE2, UDF_CHAR1, UDF_CHAR2, UDF_CHAR3, UDF_CHAR4, UDF_CHAR5, MKT_PRICE_DATETIME, UNIT_TRUST_ID}
            rowTmpSecurityCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTmpSecurityCalsavoRow)
            Return rowTmpSecurityCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpSecurityCalsavoDataTable = CType(MyBase.Clone,TmpSecurityCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpSecurityCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEXT_SEC_ID = MyBase.Columns("EXT_SEC_ID")
            Me.columnSEC_NAME = MyBase.Columns("SEC_NAME")
            Me.columnSEC_TYP_CD = MyBase.Columns("SEC_TYP_CD")
            Me.columnCUSIP = MyBase.Columns("CUSIP")
            Me.columnISSUER_CD = MyBase.Columns("ISSUER_CD")
            Me.columnISSUE_CNTRY_CD = MyBase.Columns("ISSUE_CNTRY_CD")
            Me.columnISSUE_DATE = MyBase.Columns("ISSUE_DATE")
            Me.columnLIST_EXCH_CD = MyBase.Columns("LIST_EXCH_CD")
            Me.columnLOC_CRRNCY_CD = MyBase.Columns("LOC_CRRNCY_CD")
            Me.columnASSET_CRRNCY_CD = MyBase.Columns("ASSET_CRRNCY_CD")
            Me.columnTICKER = MyBase.Columns("TICKER")
            Me.columnMATURE_DATE = MyBase.Columns("MATURE_DATE")
            Me.columnEXPIRE_DATE = MyBase.Columns("EXPIRE_DATE")
            Me.columnCALL_DATE = MyBase.Columns("CALL_DATE")
            Me.columnCOUPON_RATE = MyBase.Columns("COUPON_RATE")
            Me.columnSTRIKE_PRICE = MyBase.Columns("STRIKE_PRICE")
            Me.columnNEXT_COUPON_DATE = MyBase.Columns("NEXT_COUPON_DATE")
            Me.columnVRDN_FREQ_CD = MyBase.Columns("VRDN_FREQ_CD")
            Me.columnRESTR_144A = MyBase.Columns("RESTR_144A")
            Me.columnNON_MKTBL = MyBase.Columns("NON_MKTBL")
            Me.columnMKT_PRICE = MyBase.Columns("MKT_PRICE")
            Me.columnSEDOL = MyBase.Columns("SEDOL")
            Me.columnISIN_NO = MyBase.Columns("ISIN_NO")
            Me.columnCNTRCT_SIZE = MyBase.Columns("CNTRCT_SIZE")
            Me.columnAMT_ISSUED = MyBase.Columns("AMT_ISSUED")
            Me.columnAMT_OUTST = MyBase.Columns("AMT_OUTST")
            Me.columnDAY_BASIS = MyBase.Columns("DAY_BASIS")
            Me.columnCNVRT_PRICE = MyBase.Columns("CNVRT_PRICE")
            Me.columnFIRST_PAYMENT_DATE = MyBase.Columns("FIRST_PAYMENT_DATE")
            Me.columnLAST_PAYMENT_DATE = MyBase.Columns("LAST_PAYMENT_DATE")
            Me.columnPREV_PAYMENT_DATE = MyBase.Columns("PREV_PAYMENT_DATE")
            Me.columnPAYMENT_FREQ = MyBase.Columns("PAYMENT_FREQ")
            Me.columnACCRUAL_TYP_CD = MyBase.Columns("ACCRUAL_TYP_CD")
            Me.columnCALC_MODEL = MyBase.Columns("CALC_MODEL")
            Me.columnCOLLAT_POOL_TYP = MyBase.Columns("COLLAT_POOL_TYP")
            Me.columnLIFETIME_CAP = MyBase.Columns("LIFETIME_CAP")
            Me.columnNEXT_RESET_DATE = MyBase.Columns("NEXT_RESET_DATE")
            Me.columnRESET_MARGIN = MyBase.Columns("RESET_MARGIN")
            Me.columnDIV_CRRNCY_CD = MyBase.Columns("DIV_CRRNCY_CD")
            Me.columnVOTING_RIGHTS_MULT = MyBase.Columns("VOTING_RIGHTS_MULT")
            Me.columnEMBEDDED_OPTION_TYPE = MyBase.Columns("EMBEDDED_OPTION_TYPE")
            Me.columnLOT_SIZE = MyBase.Columns("LOT_SIZE")
            Me.columnEXDIV_DATE = MyBase.Columns("EXDIV_DATE")
            Me.columnLIFETIME_FLOOR = MyBase.Columns("LIFETIME_FLOOR")
            Me.columnRIC = MyBase.Columns("RIC")
            Me.columnMARKET_CAP = MyBase.Columns("MARKET_CAP")
            Me.columnCALC_EURO_TYPE = MyBase.Columns("CALC_EURO_TYPE")
            Me.columnCALC_TYPE = MyBase.Columns("CALC_TYPE")
            Me.columnCNTRY_OF_RISK = MyBase.Columns("CNTRY_OF_RISK")
            Me.columnUDF_FLOAT2 = MyBase.Columns("UDF_FLOAT2")
            Me.columnUDF_FLOAT7 = MyBase.Columns("UDF_FLOAT7")
            Me.columnRESET_LAG_DAYS = MyBase.Columns("RESET_LAG_DAYS")
            Me.columnCOUPON_EOM_FLAG = MyBase.Columns("COUPON_EOM_FLAG")
            Me.columnREG_S_FLAG = MyBase.Columns("REG_S_FLAG")
            Me.columnCPI_REFERENCE = MyBase.Columns("CPI_REFERENCE")
            Me.columnREDEMPTION_VAL = MyBase.Columns("REDEMPTION_VAL")
            Me.columnUDF_DATE1 = MyBase.Columns("UDF_DATE1")
            Me.columnUDF_DATE2 = MyBase.Columns("UDF_DATE2")
            Me.columnUDF_CHAR1 = MyBase.Columns("UDF_CHAR1")
            Me.columnUDF_CHAR2 = MyBase.Columns("UDF_CHAR2")
            Me.columnUDF_CHAR3 = MyBase.Columns("UDF_CHAR3")
            Me.columnUDF_CHAR4 = MyBase.Columns("UDF_CHAR4")
            Me.columnUDF_CHAR5 = MyBase.Columns("UDF_CHAR5")
            Me.columnMKT_PRICE_DATETIME = MyBase.Columns("MKT_PRICE_DATETIME")
            Me.columnUNIT_TRUST_ID = MyBase.Columns("UNIT_TRUST_ID")
        End Sub
        
    End Class
    
End Class
End Namespace
