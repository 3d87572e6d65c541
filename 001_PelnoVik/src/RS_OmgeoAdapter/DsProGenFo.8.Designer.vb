Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClient2DataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
        
        Private columncode As Global.System.Data.DataColumn
        
        Private columnAnnualIncm As Global.System.Data.DataColumn
        
        Private columnOthIncmDes As Global.System.Data.DataColumn
        
        Private columnOthIncmAmt As Global.System.Data.DataColumn
        
        Private columnConstitutional As Global.System.Data.DataColumn
        
        Private columnDateIncorp As Global.System.Data.DataColumn
        
        Private columnPlaceIncorp As Global.System.Data.DataColumn
        
        Private columnBizNature As Global.System.Data.DataColumn
        
        Private columnAuthCap As Global.System.Data.DataColumn
        
        Private columnPaidupCap As Global.System.Data.DataColumn
        
        Private columnRetainEarn As Global.System.Data.DataColumn
        
        Private columnAuthDate As Global.System.Data.DataColumn
        
        Private columnPaidupDate As Global.System.Data.DataColumn
        
        Private columnRetainDate As Global.System.Data.DataColumn
        
        Private columnECOSID As Global.System.Data.DataColumn
        
        Private columnECOSLmtChk As Global.System.Data.DataColumn
        
        Private columnECOSShChk As Global.System.Data.DataColumn
        
        Private columnECOSTrd As Global.System.Data.DataColumn
        
        Private columnLiveQuote As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnDormant As Global.System.Data.DataColumn
        
        Private columnDefaulter As Global.System.Data.DataColumn
        
        Private columnBankruptcy As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnOtherDesc As Global.System.Data.DataColumn
        
        Private columnStopPayment As Global.System.Data.DataColumn
        
        Private columnSuspend As Global.System.Data.DataColumn
        
        Private columnLegal As Global.System.Data.DataColumn
        
        Private columnSettleProposal As Global.System.Data.DataColumn
        
        Private columnRiskStatus As Global.System.Data.DataColumn
        
        Private columnNetWorth As Global.System.Data.DataColumn
        
        Private columnMrktDepBill As Global.System.Data.DataColumn
        
        Private columnRelName1 As Global.System.Data.DataColumn
        
        Private columnRelCode1 As Global.System.Data.DataColumn
        
        Private columnRelName2 As Global.System.Data.DataColumn
        
        Private columnRelCode2 As Global.System.Data.DataColumn
        
        Private columnRelName3 As Global.System.Data.DataColumn
        
        Private columnRelCode3 As Global.System.Data.DataColumn
        
        Private columnRelName4 As Global.System.Data.DataColumn
        
        Private columnRelCode4 As Global.System.Data.DataColumn
        
        Private columnBankCode1 As Global.System.Data.DataColumn
        
        Private columnBankAcctNo1 As Global.System.Data.DataColumn
        
        Private columnBankCode2 As Global.System.Data.DataColumn
        
        Private columnBankAcctNo2 As Global.System.Data.DataColumn
        
        Private columnBankCode3 As Global.System.Data.DataColumn
        
        Private columnBankAcctNo3 As Global.System.Data.DataColumn
        
        Private columnFatcaFrResidents As Global.System.Data.DataColumn
        
        Private columnFatcaFrAddress As Global.System.Data.DataColumn
        
        Private columnFatcaFrPOBirth As Global.System.Data.DataColumn
        
        Private columnFatcaFrPOBox As Global.System.Data.DataColumn
        
        Private columnFatcaPAGrantFrAddr As Global.System.Data.DataColumn
        
        Private columnFatcaFrAccount As Global.System.Data.DataColumn
        
        Private columnFatcaFrTel As Global.System.Data.DataColumn
        
        Private columnFatcaTIN As Global.System.Data.DataColumn
        
        Private columnFatcaNFFE As Global.System.Data.DataColumn
        
        Private columnFatcaPFFI As Global.System.Data.DataColumn
        
        Private columnFatcaMFIGIIN As Global.System.Data.DataColumn
        
        Private columnFatcaFFIGIIN As Global.System.Data.DataColumn
        
        Private columnFatcaRFIGIIN As Global.System.Data.DataColumn
        
        Private columnFatcaCFIGIIN As Global.System.Data.DataColumn
        
        Private columnFatcaExBO As Global.System.Data.DataColumn
        
        Private columnFatcaW8BEN As Global.System.Data.DataColumn
        
        Private columnFatcaW8BENE As Global.System.Data.DataColumn
        
        Private columnFatcaW9 As Global.System.Data.DataColumn
        
        Private columnFatcaSignedDate As Global.System.Data.DataColumn
        
        Private columnFatcaRptAcc As Global.System.Data.DataColumn
        
        Private columnNFTF As Global.System.Data.DataColumn
        
        Private columnFatcaUSPortfolio As Global.System.Data.DataColumn
        
        Private columnBankTransferor1 As Global.System.Data.DataColumn
        
        Private columnBankTransferor2 As Global.System.Data.DataColumn
        
        Private columnBankTransferor3 As Global.System.Data.DataColumn
        
        Private columnReserve As Global.System.Data.DataColumn
        
        Private columnReserveDate As Global.System.Data.DataColumn
        
        Private columnSI As Global.System.Data.DataColumn
        
        Private columnCRSIndClnt As Global.System.Data.DataColumn
        
        Private columnCRSIndFrTaxResident As Global.System.Data.DataColumn
        
        Private columnCRSIndCountry As Global.System.Data.DataColumn
        
        Private columnCRSIndTIN As Global.System.Data.DataColumn
        
        Private columnCRSCpFrTaxResident As Global.System.Data.DataColumn
        
        Private columnCRSCpCountry As Global.System.Data.DataColumn
        
        Private columnCRSCpTIN As Global.System.Data.DataColumn
        
        Private columnCRSMFIGIIN As Global.System.Data.DataColumn
        
        Private columnCRSFFIGIIN As Global.System.Data.DataColumn
        
        Private columnCRSRFIGIIN As Global.System.Data.DataColumn
        
        Private columnCRSCFIGIIN As Global.System.Data.DataColumn
        
        Private columnCRSExBO As Global.System.Data.DataColumn
        
        Private columnCRSSignedDate As Global.System.Data.DataColumn
        
        Private columnCRSReason As Global.System.Data.DataColumn
        
        Private columnCRSReasonRemark As Global.System.Data.DataColumn
        
        Private columnCRSRptAcct As Global.System.Data.DataColumn
        
        Private columnPEP As Global.System.Data.DataColumn
        
        Private columnsource_of_funds As Global.System.Data.DataColumn
        
        Private columnsource_of_funds_remarks As Global.System.Data.DataColumn
        
        Private columnRiskProfile As Global.System.Data.DataColumn
        
        Private columnIncProvRel As Global.System.Data.DataColumn
        
        Private columnEPFSS As Global.System.Data.DataColumn
        
        Private columnSI_asset_dec As Global.System.Data.DataColumn
        
        Private columnOP_ip As Global.System.Data.DataColumn
        
        
        
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSIndTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSIndTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSCpFrTaxResidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSCpFrTaxResident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSCpCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSCpCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSCpTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSCpTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSMFIGIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSMFIGIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSFFIGIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSFFIGIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSRFIGIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSRFIGIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSCFIGIINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSCFIGIIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSExBOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSExBO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSSignedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSSignedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSReasonRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSReasonRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSRptAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRSRptAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property source_of_fundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsource_of_funds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property source_of_funds_remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsource_of_funds_remarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RiskProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncProvRelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncProvRel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SI_asset_decColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_asset_dec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_ipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOP_ip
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient2Row
            Get
                Return CType(Me.Rows(index),SELDALIX_MstClient2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_MstClient2Row( _
                    ByVal code As String,  _
                    ByVal AnnualIncm As String,  _
                    ByVal OthIncmDes As String,  _
                    ByVal OthIncmAmt As Integer,  _
                    ByVal Constitutional As String,  _
                    ByVal DateIncorp As String,  _
                    ByVal PlaceIncorp As String,  _
                    ByVal BizNature As String,  _
                    ByVal AuthCap As Integer,  _
                    ByVal PaidupCap As Integer,  _
                    ByVal RetainEarn As Integer,  _
                    ByVal AuthDate As String,  _
                    ByVal PaidupDate As String,  _
                    ByVal RetainDate As String,  _
                    ByVal ECOSID As String,  _
                    ByVal ECOSLmtChk As Integer,  _
                    ByVal ECOSShChk As Integer,  _
                    ByVal ECOSTrd As Integer,  _
                    ByVal LiveQuote As Integer,  _
                    ByVal Active As Integer,  _
                    ByVal Dormant As Integer,  _
                    ByVal Defaulter As Integer,  _
                    ByVal Bankruptcy As Integer,  _
                    ByVal Other As Integer,  _
                    ByVal OtherDesc As Integer,  _
                    ByVal StopPayment As Integer,  _
                    ByVal Suspend As Integer,  _
                    ByVal Legal As Integer,  _
                    ByVal SettleProposal As Integer,  _
                    ByVal RiskStatus As String,  _
                    ByVal NetWorth As Integer,  _
                    ByVal MrktDepBill As String,  _
                    ByVal RelName1 As String,  _
                    ByVal RelCode1 As String,  _
                    ByVal RelName2 As String,  _
                    ByVal RelCode2 As String,  _
                    ByVal RelName3 As String,  _
                    ByVal RelCode3 As String,  _
                    ByVal RelName4 As String,  _
                    ByVal RelCode4 As String,  _
                    ByVal BankCode1 As String,  _
                    ByVal BankAcctNo1 As String,  _
                    ByVal BankCode2 As String,  _
                    ByVal BankAcctNo2 As String,  _
                    ByVal BankCode3 As String,  _
                    ByVal BankAcctNo3 As String,  _
                    ByVal FatcaFrResidents As String,  _
                    ByVal FatcaFrAddress As String,  _
                    ByVal FatcaFrPOBirth As String,  _
                    ByVal FatcaFrPOBox As String,  _
                    ByVal FatcaPAGrantFrAddr As String,  _
                    ByVal FatcaFrAccount As String,  _
                    ByVal FatcaFrTel As String,  _
                    ByVal FatcaTIN As String,  _
                    ByVal FatcaNFFE As Integer,  _
                    ByVal FatcaPFFI As Integer,  _
                    ByVal FatcaMFIGIIN As String,  _
                    ByVal FatcaFFIGIIN As String,  _
                    ByVal FatcaRFIGIIN As String,  _
                    ByVal FatcaCFIGIIN As String,  _
                    ByVal FatcaExBO As Integer,  _
                    ByVal FatcaW8BEN As Integer,  _
                    ByVal FatcaW8BENE As Integer,  _
                    ByVal FatcaW9 As Integer,  _
                    ByVal FatcaSignedDate As String,  _
                    ByVal FatcaRptAcc As Integer,  _
                    ByVal NFTF As Integer,  _
                    ByVal FatcaUSPortfolio As Integer,  _
                    ByVal BankTransferor1 As String,  _
                    ByVal BankTransferor2 As String,  _
                    ByVal BankTransferor3 As String,  _
                    ByVal Reserve As Integer,  _
                    ByVal ReserveDate As String,  _
                    ByVal SI As Integer,  _
                    ByVal CRSIndClnt As Integer,  _
                    ByVal CRSIndFrTaxResident As Integer,  _
                    ByVal CRSIndCountry As String,  _
                    ByVal CRSIndTIN As String,  _
                    ByVal CRSCpFrTaxResident As Integer,  _
                    ByVal CRSCpCountry As String,  _
                    ByVal CRSCpTIN As String,  _
                    ByVal CRSMFIGIIN As String,  _
                    ByVal CRSFFIGIIN As String,  _
                    ByVal CRSRFIGIIN As String,  _
                    ByVal CRSCFIGIIN As String,  _
                    ByVal CRSExBO As Integer,  _
                    ByVal CRSSignedDate As String,  _
                    ByVal CRSReason As String,  _
                    ByVal CRSReasonRemark As String,  _
                    ByVal CRSRptAcct As Integer,  _
                    ByVal PEP As Integer,  _
                    ByVal source_of_funds As String,  _
                    ByVal source_of_funds_remarks As String,  _
                    ByVal RiskProfile As String,  _
                    ByVal IncProvRel As String,  _
                    ByVal EPFSS As Integer,  _
                    ByVal SI_asset_dec As Integer,  _
                    ByVal OP_ip As String) As SELDALIX_MstClient2Row
            Dim rowSELDALIX_MstClient2Row As SELDALIX_MstClient2Row = CType(Me.NewRow,SELDALIX_MstClient2Row)
            Dim columnValuesArray() As Object = New Object() {code, AnnualIncm, OthIncmDes, OthIncmAmt, Constitutional, DateIncorp, PlaceIncorp, BizNature, AuthCap, PaidupCap, RetainEarn, AuthDate, PaidupDate, RetainDate, ECOSID, ECOSLmtChk, ECOSShChk, ECOSTrd, LiveQuote, Active, Dormant, Defaulter, Bankruptcy, Other, OtherDesc, StopPayment, Suspend, Legal, SettleProposal, RiskStatus, NetWorth, MrktDepBill, RelName1, RelCode1, RelName2, RelCode2, RelName3, RelCode3, RelName4, RelCode4, BankCode1, BankAcctNo1, BankCode2, BankAcctNo2, BankCode3, BankAcctNo3, FatcaFrResidents, FatcaFrAddress, FatcaFrPOBirth, FatcaFrPOBox, FatcaPAGrantFrAddr, FatcaFrAccount, FatcaFrTel, FatcaTIN, FatcaNFFE, FatcaPFFI, FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN, FatcaCFIGIIN, FatcaExBO, FatcaW8BEN, FatcaW8BENE, FatcaW9, FatcaSignedDate, FatcaRptAcc, NFTF, FatcaUSPortfolio, BankTransferor1, BankTransferor2, BankTransferor3, Reserve, ReserveDate, SI, CRSIndClnt, CRSIndFrTaxResident, CRSIndCountry, CRSIndTIN, CRSCpFrTaxResident, CRSCpCountry, CRSCpTIN, CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN, CRSExBO, CRSSignedDate, CRSReason, CRSReasonRemark, CRSRptAcct, PEP, source_of_funds, source_of_funds_remarks, RiskProfile, IncProvRel, EPFSS, SI_asset_dec, OP_ip}
            rowSELDALIX_MstClient2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_MstClient2Row)
            Return rowSELDALIX_MstClient2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_MstClient2DataTable = CType(MyBase.Clone,SELDALIX_MstClient2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_MstClient2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncode = MyBase.Columns("code")
            Me.columnAnnualIncm = MyBase.Columns("AnnualIncm")
            Me.columnOthIncmDes = MyBase.Columns("OthIncmDes")
            Me.columnOthIncmAmt = MyBase.Columns("OthIncmAmt")
            Me.columnConstitutional = MyBase.Columns("Constitutional")
            Me.columnDateIncorp = MyBase.Columns("DateIncorp")
            Me.columnPlaceIncorp = MyBase.Columns("PlaceIncorp")
            Me.columnBizNature = MyBase.Columns("BizNature")
            Me.columnAuthCap = MyBase.Columns("AuthCap")
            Me.columnPaidupCap = MyBase.Columns("PaidupCap")
            Me.columnRetainEarn = MyBase.Columns("RetainEarn")
            Me.columnAuthDate = MyBase.Columns("AuthDate")
            Me.columnPaidupDate = MyBase.Columns("PaidupDate")
            Me.columnRetainDate = MyBase.Columns("RetainDate")
            Me.columnECOSID = MyBase.Columns("ECOSID")
            Me.columnECOSLmtChk = MyBase.Columns("ECOSLmtChk")
            Me.columnECOSShChk = MyBase.Columns("ECOSShChk")
            Me.columnECOSTrd = MyBase.Columns("ECOSTrd")
            Me.columnLiveQuote = MyBase.Columns("LiveQuote")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnDormant = MyBase.Columns("Dormant")
            Me.columnDefaulter = MyBase.Columns("Defaulter")
            Me.columnBankruptcy = MyBase.Columns("Bankruptcy")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnOtherDesc = MyBase.Columns("OtherDesc")
            Me.columnStopPayment = MyBase.Columns("StopPayment")
            Me.columnSuspend = MyBase.Columns("Suspend")
            Me.columnLegal = MyBase.Columns("Legal")
            Me.columnSettleProposal = MyBase.Columns("SettleProposal")
            Me.columnRiskStatus = MyBase.Columns("RiskStatus")
            Me.columnNetWorth = MyBase.Columns("NetWorth")
            Me.columnMrktDepBill = MyBase.Columns("MrktDepBill")
            Me.columnRelName1 = MyBase.Columns("RelName1")
            Me.columnRelCode1 = MyBase.Columns("RelCode1")
            Me.columnRelName2 = MyBase.Columns("RelName2")
            Me.columnRelCode2 = MyBase.Columns("RelCode2")
            Me.columnRelName3 = MyBase.Columns("RelName3")
            Me.columnRelCode3 = MyBase.Columns("RelCode3")
            Me.columnRelName4 = MyBase.Columns("RelName4")
            Me.columnRelCode4 = MyBase.Columns("RelCode4")
            Me.columnBankCode1 = MyBase.Columns("BankCode1")
            Me.columnBankAcctNo1 = MyBase.Columns("BankAcctNo1")
            Me.columnBankCode2 = MyBase.Columns("BankCode2")
            Me.columnBankAcctNo2 = MyBase.Columns("BankAcctNo2")
            Me.columnBankCode3 = MyBase.Columns("BankCode3")
            Me.columnBankAcctNo3 = MyBase.Columns("BankAcctNo3")
            Me.columnFatcaFrResidents = MyBase.Columns("FatcaFrResidents")
            Me.columnFatcaFrAddress = MyBase.Columns("FatcaFrAddress")
            Me.columnFatcaFrPOBirth = MyBase.Columns("FatcaFrPOBirth")
            Me.columnFatcaFrPOBox = MyBase.Columns("FatcaFrPOBox")
            Me.columnFatcaPAGrantFrAddr = MyBase.Columns("FatcaPAGrantFrAddr")
            Me.columnFatcaFrAccount = MyBase.Columns("FatcaFrAccount")
            Me.columnFatcaFrTel = MyBase.Columns("FatcaFrTel")
            Me.columnFatcaTIN = MyBase.Columns("FatcaTIN")
            Me.columnFatcaNFFE = MyBase.Columns("FatcaNFFE")
            Me.columnFatcaPFFI = MyBase.Columns("FatcaPFFI")
            Me.columnFatcaMFIGIIN = MyBase.Columns("FatcaMFIGIIN")
            Me.columnFatcaFFIGIIN = MyBase.Columns("FatcaFFIGIIN")
            Me.columnFatcaRFIGIIN = MyBase.Columns("FatcaRFIGIIN")
            Me.columnFatcaCFIGIIN = MyBase.Columns("FatcaCFIGIIN")
            Me.columnFatcaExBO = MyBase.Columns("FatcaExBO")
            Me.columnFatcaW8BEN = MyBase.Columns("FatcaW8BEN")
            Me.columnFatcaW8BENE = MyBase.Columns("FatcaW8BENE")
            Me.columnFatcaW9 = MyBase.Columns("FatcaW9")
            Me.columnFatcaSignedDate = MyBase.Columns("FatcaSignedDate")
            Me.columnFatcaRptAcc = MyBase.Columns("FatcaRptAcc")
            Me.columnNFTF = MyBase.Columns("NFTF")
            Me.columnFatcaUSPortfolio = MyBase.Columns("FatcaUSPortfolio")
            Me.columnBankTransferor1 = MyBase.Columns("BankTransferor1")
            Me.columnBankTransferor2 = MyBase.Columns("BankTransferor2")
            Me.columnBankTransferor3 = MyBase.Columns("BankTransferor3")
            Me.columnReserve = MyBase.Columns("Reserve")
            Me.columnReserveDate = MyBase.Columns("ReserveDate")
            Me.columnSI = MyBase.Columns("SI")
            Me.columnCRSIndClnt = MyBase.Columns("CRSIndClnt")
            Me.columnCRSIndFrTaxResident = MyBase.Columns("CRSIndFrTaxResident")
            Me.columnCRSIndCountry = MyBase.Columns("CRSIndCountry")
            Me.columnCRSIndTIN = MyBase.Columns("CRSIndTIN")
            Me.columnCRSCpFrTaxResident = MyBase.Columns("CRSCpFrTaxResident")
            Me.columnCRSCpCountry = MyBase.Columns("CRSCpCountry")
            Me.columnCRSCpTIN = MyBase.Columns("CRSCpTIN")
            Me.columnCRSMFIGIIN = MyBase.Columns("CRSMFIGIIN")
            Me.columnCRSFFIGIIN = MyBase.Columns("CRSFFIGIIN")
            Me.columnCRSRFIGIIN = MyBase.Columns("CRSRFIGIIN")
            Me.columnCRSCFIGIIN = MyBase.Columns("CRSCFIGIIN")
            Me.columnCRSExBO = MyBase.Columns("CRSExBO")
            Me.columnCRSSignedDate = MyBase.Columns("CRSSignedDate")
            Me.columnCRSReason = MyBase.Columns("CRSReason")
            Me.columnCRSReasonRemark = MyBase.Columns("CRSReasonRemark")
            Me.columnCRSRptAcct = MyBase.Columns("CRSRptAcct")
            Me.columnPEP = MyBase.Columns("PEP")
            Me.columnsource_of_funds = MyBase.Columns("source_of_funds")
            Me.columnsource_of_funds_remarks = MyBase.Columns("source_of_funds_remarks")
            Me.columnRiskProfile = MyBase.Columns("RiskProfile")
            Me.columnIncProvRel = MyBase.Columns("IncProvRel")
            Me.columnEPFSS = MyBase.Columns("EPFSS")
            Me.columnSI_asset_dec = MyBase.Columns("SI_asset_dec")
            Me.columnOP_ip = MyBase.Columns("OP_ip")
        End Sub
        
    End Class
    
End Class
End Namespace
