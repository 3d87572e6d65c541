Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TmpSecurityCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpSecurityCalsavoRow)
        
        Private columnEXT_SEC_ID As Global.System.Data.DataColumn
        
        Private columnSEC_NAME As Global.System.Data.DataColumn
        
        Private columnSEC_TYP_CD As Global.System.Data.DataColumn
        
        Private columnCUSIP As Global.System.Data.DataColumn
        
        Private columnISSUER_CD As Global.System.Data.DataColumn
        
        Private columnISSUE_CNTRY_CD As Global.System.Data.DataColumn
        
        Private columnISSUE_DATE As Global.System.Data.DataColumn
        
        Private columnLIST_EXCH_CD As Global.System.Data.DataColumn
        
        Private columnLOC_CRRNCY_CD As Global.System.Data.DataColumn
        
        Private columnASSET_CRRNCY_CD As Global.System.Data.DataColumn
        
        Private columnTICKER As Global.System.Data.DataColumn
        
        Private columnMATURE_DATE As Global.System.Data.DataColumn
        
        Private columnEXPIRE_DATE As Global.System.Data.DataColumn
        
        Private columnCALL_DATE As Global.System.Data.DataColumn
        
        Private columnCOUPON_RATE As Global.System.Data.DataColumn
        
        Private columnSTRIKE_PRICE As Global.System.Data.DataColumn
        
        Private columnNEXT_COUPON_DATE As Global.System.Data.DataColumn
        
        Private columnVRDN_FREQ_CD As Global.System.Data.DataColumn
        
        Private columnRESTR_144A As Global.System.Data.DataColumn
        
        Private columnNON_MKTBL As Global.System.Data.DataColumn
        
        Private columnMKT_PRICE As Global.System.Data.DataColumn
        
        Private columnSEDOL As Global.System.Data.DataColumn
        
        Private columnISIN_NO As Global.System.Data.DataColumn
        
        Private columnCNTRCT_SIZE As Global.System.Data.DataColumn
        
        Private columnAMT_ISSUED As Global.System.Data.DataColumn
        
        Private columnAMT_OUTST As Global.System.Data.DataColumn
        
        Private columnDAY_BASIS As Global.System.Data.DataColumn
        
        Private columnCNVRT_PRICE As Global.System.Data.DataColumn
        
        Private columnFIRST_PAYMENT_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_PAYMENT_DATE As Global.System.Data.DataColumn
        
        Private columnPREV_PAYMENT_DATE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_FREQ As Global.System.Data.DataColumn
        
        Private columnACCRUAL_TYP_CD As Global.System.Data.DataColumn
        
        Private columnCALC_MODEL As Global.System.Data.DataColumn
        
        Private columnCOLLAT_POOL_TYP As Global.System.Data.DataColumn
        
        Private columnLIFETIME_CAP As Global.System.Data.DataColumn
        
        Private columnNEXT_RESET_DATE As Global.System.Data.DataColumn
        
        Private columnRESET_MARGIN As Global.System.Data.DataColumn
        
        Private columnDIV_CRRNCY_CD As Global.System.Data.DataColumn
        
        Private columnVOTING_RIGHTS_MULT As Global.System.Data.DataColumn
        
        Private columnEMBEDDED_OPTION_TYPE As Global.System.Data.DataColumn
        
        Private columnLOT_SIZE As Global.System.Data.DataColumn
        
        Private columnEXDIV_DATE As Global.System.Data.DataColumn
        
        Private columnLIFETIME_FLOOR As Global.System.Data.DataColumn
        
        Private columnRIC As Global.System.Data.DataColumn
        
        Private columnMARKET_CAP As Global.System.Data.DataColumn
        
        Private columnCALC_EURO_TYPE As Global.System.Data.DataColumn
        
        Private columnCALC_TYPE As Global.System.Data.DataColumn
        
        Private columnCNTRY_OF_RISK As Global.System.Data.DataColumn
        
        Private columnUDF_FLOAT2 As Global.System.Data.DataColumn
        
        Private columnUDF_FLOAT7 As Global.System.Data.DataColumn
        
        Private columnRESET_LAG_DAYS As Global.System.Data.DataColumn
        
        Private columnCOUPON_EOM_FLAG As Global.System.Data.DataColumn
        
        Private columnREG_S_FLAG As Global.System.Data.DataColumn
        
        Private columnCPI_REFERENCE As Global.System.Data.DataColumn
        
        Private columnREDEMPTION_VAL As Global.System.Data.DataColumn
        
        Private columnUDF_DATE1 As Global.System.Data.DataColumn
        
        Private columnUDF_DATE2 As Global.System.Data.DataColumn
        
        Private columnUDF_CHAR1 As Global.System.Data.DataColumn
        
        Private columnUDF_CHAR2 As Global.System.Data.DataColumn
        
        Private columnUDF_CHAR3 As Global.System.Data.DataColumn
        
        Private columnUDF_CHAR4 As Global.System.Data.DataColumn
        
        Private columnUDF_CHAR5 As Global.System.Data.DataColumn
        
        Private columnMKT_PRICE_DATETIME As Global.System.Data.DataColumn
        
        Private columnUNIT_TRUST_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TmpSecurityCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXT_SEC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXT_SEC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEC_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEC_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEC_TYP_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEC_TYP_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISSUER_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSUER_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISSUE_CNTRY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSUE_CNTRY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISSUE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIST_EXCH_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIST_EXCH_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOC_CRRNCY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOC_CRRNCY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ASSET_CRRNCY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASSET_CRRNCY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TICKERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTICKER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MATURE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATURE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXPIRE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPIRE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CALL_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALL_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUPON_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUPON_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STRIKE_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTRIKE_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEXT_COUPON_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEXT_COUPON_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VRDN_FREQ_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRDN_FREQ_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RESTR_144AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTR_144A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NON_MKTBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNON_MKTBL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MKT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMKT_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEDOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEDOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISIN_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISIN_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNTRCT_SIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNTRCT_SIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AMT_ISSUEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMT_ISSUED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AMT_OUTSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMT_OUTST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAY_BASISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY_BASIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNVRT_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNVRT_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIRST_PAYMENT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_PAYMENT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAST_PAYMENT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PAYMENT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREV_PAYMENT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREV_PAYMENT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAYMENT_FREQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_FREQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCRUAL_TYP_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCRUAL_TYP_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CALC_MODELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALC_MODEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COLLAT_POOL_TYPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLAT_POOL_TYP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIFETIME_CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIFETIME_CAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NEXT_RESET_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEXT_RESET_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RESET_MARGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESET_MARGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIV_CRRNCY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIV_CRRNCY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VOTING_RIGHTS_MULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOTING_RIGHTS_MULT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EMBEDDED_OPTION_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMBEDDED_OPTION_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOT_SIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOT_SIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXDIV_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXDIV_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIFETIME_FLOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIFETIME_FLOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MARKET_CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARKET_CAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CALC_EURO_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALC_EURO_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CALC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNTRY_OF_RISKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNTRY_OF_RISK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_FLOAT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_FLOAT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_FLOAT7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_FLOAT7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RESET_LAG_DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESET_LAG_DAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUPON_EOM_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUPON_EOM_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REG_S_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_S_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPI_REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPI_REFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REDEMPTION_VALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREDEMPTION_VAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_DATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_DATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_DATE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_DATE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_CHAR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_CHAR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_CHAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_CHAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_CHAR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_CHAR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_CHAR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_CHAR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDF_CHAR5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDF_CHAR5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MKT_PRICE_DATETIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMKT_PRICE_DATETIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNIT_TRUST_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_TRUST_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpSecurityCalsavoRow
            Get
                Return CType(Me.Rows(index),TmpSecurityCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpSecurityCalsavoRowChanging As TmpSecurityCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
