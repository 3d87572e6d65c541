Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenerateUPFeeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateUPFee As sp_GenerateUPFeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OneDayCustodianFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayCustodianFeeNull()
            Me(Me.tablesp_GenerateUPFee.OneDayCustodianFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayMngRebateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OneDayMngRebateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayMngRebateNull()
            Me(Me.tablesp_GenerateUPFee.OneDayMngRebateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OneDayBrokerageFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayBrokerageFeeNull()
            Me(Me.tablesp_GenerateUPFee.OneDayBrokerageFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCharges1FeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OthCharges1FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCharges1FeeNull()
            Me(Me.tablesp_GenerateUPFee.OthCharges1FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCharges2FeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OthCharges2FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCharges2FeeNull()
            Me(Me.tablesp_GenerateUPFee.OthCharges2FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLicenseFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.LicenseFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLicenseFeeNull()
            Me(Me.tablesp_GenerateUPFee.LicenseFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTRevChargeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTRevChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTRevChargeNull()
            Me(Me.tablesp_GenerateUPFee.GSTRevChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTMngFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTMngFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTMngFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTMngFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTTrusteeFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTTrusteeFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTTrusteeFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTTrusteeFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAuditorFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTAuditorFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAuditorFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTAuditorFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTCustodianFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTCustodianFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTCustodianFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTBrokerageFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTBrokerageFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTBrokerageFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTOthCharges1Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTOthCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTOthCharges1Null()
            Me(Me.tablesp_GenerateUPFee.GSTOthCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTOthCharges2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTOthCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTOthCharges2Null()
            Me(Me.tablesp_GenerateUPFee.GSTOthCharges2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTLicensesFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTLicensesFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTLicensesFeeNull()
            Me(Me.tablesp_GenerateUPFee.GSTLicensesFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCharges3FeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.OthCharges3FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCharges3FeeNull()
            Me(Me.tablesp_GenerateUPFee.OthCharges3FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges1FeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.AUMCharges1FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges1FeeNull()
            Me(Me.tablesp_GenerateUPFee.AUMCharges1FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges2FeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.AUMCharges2FeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges2FeeNull()
            Me(Me.tablesp_GenerateUPFee.AUMCharges2FeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTOthCharges3Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTOthCharges3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTOthCharges3Null()
            Me(Me.tablesp_GenerateUPFee.GSTOthCharges3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAUMCharges1Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTAUMCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAUMCharges1Null()
            Me(Me.tablesp_GenerateUPFee.GSTAUMCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAUMCharges2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.GSTAUMCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAUMCharges2Null()
            Me(Me.tablesp_GenerateUPFee.GSTAUMCharges2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BoGenerateGAVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BoGenerateGAV = CType(Me.Table,sp_BoGenerateGAVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_ForMVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_ForMVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_ForMVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_ForMVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_ForMVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_ForMVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ForMVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_ForMVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIS_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CIS_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIS_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CIS_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.CSH_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.CSH_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.DEV_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.DEV_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTH_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.OTH_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTH_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.OTH_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOT_MVFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.TOT_MVFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOT_MVFC' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.TOT_MVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_ForVGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.EQT_ForVGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_ForVGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.EQT_ForVGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_ForVGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.BND_ForVGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ForVGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.BND_ForVGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LRA_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.LRA_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LRA_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.LRA_VGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_VGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoGenerateGAV.DEV_VGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_VGains' in table 'sp_BoGenerateGAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoGenerateGAV.DEV_VGainsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
