Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClient2DataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columncode = New Global.System.Data.DataColumn("code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncode)
            Me.columnAnnualIncm = New Global.System.Data.DataColumn("AnnualIncm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncm)
            Me.columnOthIncmDes = New Global.System.Data.DataColumn("OthIncmDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthIncmDes)
            Me.columnOthIncmAmt = New Global.System.Data.DataColumn("OthIncmAmt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthIncmAmt)
            Me.columnConstitutional = New Global.System.Data.DataColumn("Constitutional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstitutional)
            Me.columnDateIncorp = New Global.System.Data.DataColumn("DateIncorp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateIncorp)
            Me.columnPlaceIncorp = New Global.System.Data.DataColumn("PlaceIncorp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceIncorp)
            Me.columnBizNature = New Global.System.Data.DataColumn("BizNature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizNature)
            Me.columnAuthCap = New Global.System.Data.DataColumn("AuthCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthCap)
            Me.columnPaidupCap = New Global.System.Data.DataColumn("PaidupCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidupCap)
            Me.columnRetainEarn = New Global.System.Data.DataColumn("RetainEarn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetainEarn)
            Me.columnAuthDate = New Global.System.Data.DataColumn("AuthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthDate)
            Me.columnPaidupDate = New Global.System.Data.DataColumn("PaidupDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidupDate)
            Me.columnRetainDate = New Global.System.Data.DataColumn("RetainDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetainDate)
            Me.columnECOSID = New Global.System.Data.DataColumn("ECOSID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECOSID)
            Me.columnECOSLmtChk = New Global.System.Data.DataColumn("ECOSLmtChk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECOSLmtChk)
            Me.columnECOSShChk = New Global.System.Data.DataColumn("ECOSShChk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECOSShChk)
            Me.columnECOSTrd = New Global.System.Data.DataColumn("ECOSTrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECOSTrd)
            Me.columnLiveQuote = New Global.System.Data.DataColumn("LiveQuote", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiveQuote)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnDormant = New Global.System.Data.DataColumn("Dormant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDormant)
            Me.columnDefaulter = New Global.System.Data.DataColumn("Defaulter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaulter)
            Me.columnBankruptcy = New Global.System.Data.DataColumn("Bankruptcy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankruptcy)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnOtherDesc = New Global.System.Data.DataColumn("OtherDesc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherDesc)
            Me.columnStopPayment = New Global.System.Data.DataColumn("StopPayment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopPayment)
            Me.columnSuspend = New Global.System.Data.DataColumn("Suspend", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspend)
            Me.columnLegal = New Global.System.Data.DataColumn("Legal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegal)
            Me.columnSettleProposal = New Global.System.Data.DataColumn("SettleProposal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleProposal)
            Me.columnRiskStatus = New Global.System.Data.DataColumn("RiskStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskStatus)
            Me.columnNetWorth = New Global.System.Data.DataColumn("NetWorth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetWorth)
            Me.columnMrktDepBill = New Global.System.Data.DataColumn("MrktDepBill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrktDepBill)
            Me.columnRelName1 = New Global.System.Data.DataColumn("RelName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelName1)
            Me.columnRelCode1 = New Global.System.Data.DataColumn("RelCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelCode1)
            Me.columnRelName2 = New Global.System.Data.DataColumn("RelName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelName2)
            Me.columnRelCode2 = New Global.System.Data.DataColumn("RelCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelCode2)
            Me.columnRelName3 = New Global.System.Data.DataColumn("RelName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelName3)
            Me.columnRelCode3 = New Global.System.Data.DataColumn("RelCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelCode3)
            Me.columnRelName4 = New Global.System.Data.DataColumn("RelName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelName4)
            Me.columnRelCode4 = New Global.System.Data.DataColumn("RelCode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelCode4)
            Me.columnBankCode1 = New Global.System.Data.DataColumn("BankCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCode1)
            Me.columnBankAcctNo1 = New Global.System.Data.DataColumn("BankAcctNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNo1)
            Me.columnBankCode2 = New Global.System.Data.DataColumn("BankCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCode2)
            Me.columnBankAcctNo2 = New Global.System.Data.DataColumn("BankAcctNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNo2)
            Me.columnBankCode3 = New Global.System.Data.DataColumn("BankCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCode3)
            Me.columnBankAcctNo3 = New Global.System.Data.DataColumn("BankAcctNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNo3)
            Me.columnFatcaFrResidents = New Global.System.Data.DataColumn("FatcaFrResidents", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrResidents)
            Me.columnFatcaFrAddress = New Global.System.Data.DataColumn("FatcaFrAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrAddress)
            Me.columnFatcaFrPOBirth = New Global.System.Data.DataColumn("FatcaFrPOBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrPOBirth)
            Me.columnFatcaFrPOBox = New Global.System.Data.DataColumn("FatcaFrPOBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrPOBox)
            Me.columnFatcaPAGrantFrAddr = New Global.System.Data.DataColumn("FatcaPAGrantFrAddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaPAGrantFrAddr)
            Me.columnFatcaFrAccount = New Global.System.Data.DataColumn("FatcaFrAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrAccount)
            Me.columnFatcaFrTel = New Global.System.Data.DataColumn("FatcaFrTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFrTel)
            Me.columnFatcaTIN = New Global.System.Data.DataColumn("FatcaTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaTIN)
            Me.columnFatcaNFFE = New Global.System.Data.DataColumn("FatcaNFFE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaNFFE)
            Me.columnFatcaPFFI = New Global.System.Data.DataColumn("FatcaPFFI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaPFFI)
            Me.columnFatcaMFIGIIN = New Global.System.Data.DataColumn("FatcaMFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaMFIGIIN)
            Me.columnFatcaFFIGIIN = New Global.System.Data.DataColumn("FatcaFFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaFFIGIIN)
            Me.columnFatcaRFIGIIN = New Global.System.Data.DataColumn("FatcaRFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaRFIGIIN)
            Me.columnFatcaCFIGIIN = New Global.System.Data.DataColumn("FatcaCFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaCFIGIIN)
            Me.columnFatcaExBO = New Global.System.Data.DataColumn("FatcaExBO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaExBO)
            Me.columnFatcaW8BEN = New Global.System.Data.DataColumn("FatcaW8BEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaW8BEN)
            Me.columnFatcaW8BENE = New Global.System.Data.DataColumn("FatcaW8BENE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaW8BENE)
            Me.columnFatcaW9 = New Global.System.Data.DataColumn("FatcaW9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaW9)
            Me.columnFatcaSignedDate = New Global.System.Data.DataColumn("FatcaSignedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaSignedDate)
            Me.columnFatcaRptAcc = New Global.System.Data.DataColumn("FatcaRptAcc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaRptAcc)
            Me.columnNFTF = New Global.System.Data.DataColumn("NFTF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNFTF)
            Me.columnFatcaUSPortfolio = New Global.System.Data.DataColumn("FatcaUSPortfolio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatcaUSPortfolio)
            Me.columnBankTransferor1 = New Global.System.Data.DataColumn("BankTransferor1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTransferor1)
            Me.columnBankTransferor2 = New Global.System.Data.DataColumn("BankTransferor2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTransferor2)
            Me.columnBankTransferor3 = New Global.System.Data.DataColumn("BankTransferor3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankTransferor3)
            Me.columnReserve = New Global.System.Data.DataColumn("Reserve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve)
            Me.columnReserveDate = New Global.System.Data.DataColumn("ReserveDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDate)
            Me.columnSI = New Global.System.Data.DataColumn("SI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI)
            Me.columnCRSIndClnt = New Global.System.Data.DataColumn("CRSIndClnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSIndClnt)
            Me.columnCRSIndFrTaxResident = New Global.System.Data.DataColumn("CRSIndFrTaxResident", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSIndFrTaxResident)
            Me.columnCRSIndCountry = New Global.System.Data.DataColumn("CRSIndCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSIndCountry)
            Me.columnCRSIndTIN = New Global.System.Data.DataColumn("CRSIndTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSIndTIN)
            Me.columnCRSCpFrTaxResident = New Global.System.Data.DataColumn("CRSCpFrTaxResident", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSCpFrTaxResident)
            Me.columnCRSCpCountry = New Global.System.Data.DataColumn("CRSCpCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSCpCountry)
            Me.columnCRSCpTIN = New Global.System.Data.DataColumn("CRSCpTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSCpTIN)
            Me.columnCRSMFIGIIN = New Global.System.Data.DataColumn("CRSMFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSMFIGIIN)
            Me.columnCRSFFIGIIN = New Global.System.Data.DataColumn("CRSFFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSFFIGIIN)
            Me.columnCRSRFIGIIN = New Global.System.Data.DataColumn("CRSRFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSRFIGIIN)
            Me.columnCRSCFIGIIN = New Global.System.Data.DataColumn("CRSCFIGIIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSCFIGIIN)
            Me.columnCRSExBO = New Global.System.Data.DataColumn("CRSExBO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSExBO)
            Me.columnCRSSignedDate = New Global.System.Data.DataColumn("CRSSignedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSSignedDate)
            Me.columnCRSReason = New Global.System.Data.DataColumn("CRSReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSReason)
            Me.columnCRSReasonRemark = New Global.System.Data.DataColumn("CRSReasonRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSReasonRemark)
            Me.columnCRSRptAcct = New Global.System.Data.DataColumn("CRSRptAcct", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRSRptAcct)
            Me.columnPEP = New Global.System.Data.DataColumn("PEP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEP)
            Me.columnsource_of_funds = New Global.System.Data.DataColumn("source_of_funds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsource_of_funds)
            Me.columnsource_of_funds_remarks = New Global.System.Data.DataColumn("source_of_funds_remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsource_of_funds_remarks)
            Me.columnRiskProfile = New Global.System.Data.DataColumn("RiskProfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskProfile)
            Me.columnIncProvRel = New Global.System.Data.DataColumn("IncProvRel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncProvRel)
            Me.columnEPFSS = New Global.System.Data.DataColumn("EPFSS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFSS)
            Me.columnSI_asset_dec = New Global.System.Data.DataColumn("SI_asset_dec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_asset_dec)
            Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ip)
            Me.columncode.ReadOnly = true
            Me.columncode.MaxLength = 15
            Me.columnAnnualIncm.ReadOnly = true
            Me.columnAnnualIncm.MaxLength = 4
            Me.columnOthIncmDes.ReadOnly = true
            Me.columnOthIncmDes.MaxLength = 1
            Me.columnOthIncmAmt.ReadOnly = true
            Me.columnConstitutional.ReadOnly = true
            Me.columnConstitutional.MaxLength = 1
            Me.columnDateIncorp.ReadOnly = true
            Me.columnDateIncorp.MaxLength = 1
            Me.columnPlaceIncorp.ReadOnly = true
            Me.columnPlaceIncorp.MaxLength = 1
            Me.columnBizNature.ReadOnly = true
            Me.columnBizNature.MaxLength = 1
            Me.columnAuthCap.ReadOnly = true
            Me.columnPaidupCap.ReadOnly = true
            Me.columnRetainEarn.ReadOnly = true
            Me.columnAuthDate.ReadOnly = true
            Me.columnAuthDate.MaxLength = 1
            Me.columnPaidupDate.ReadOnly = true
            Me.columnPaidupDate.MaxLength = 1
            Me.columnRetainDate.ReadOnly = true
            Me.columnRetainDate.MaxLength = 1
            Me.columnECOSID.ReadOnly = true
            Me.columnECOSID.MaxLength = 1
            Me.columnECOSLmtChk.ReadOnly = true
            Me.columnECOSShChk.ReadOnly = true
            Me.columnECOSTrd.ReadOnly = true
            Me.columnLiveQuote.ReadOnly = true
            Me.columnActive.ReadOnly = true
            Me.columnDormant.ReadOnly = true
            Me.columnDefaulter.ReadOnly = true
            Me.columnBankruptcy.ReadOnly = true
            Me.columnOther.ReadOnly = true
            Me.columnOtherDesc.ReadOnly = true
            Me.columnStopPayment.ReadOnly = true
            Me.columnSuspend.ReadOnly = true
            Me.columnLegal.ReadOnly = true
            Me.columnSettleProposal.ReadOnly = true
            Me.columnRiskStatus.ReadOnly = true
            Me.columnRiskStatus.MaxLength = 15
            Me.columnNetWorth.ReadOnly = true
            Me.columnMrktDepBill.ReadOnly = true
            Me.columnMrktDepBill.MaxLength = 1
            Me.columnRelName1.ReadOnly = true
            Me.columnRelName1.MaxLength = 1
            Me.columnRelCode1.ReadOnly = true
            Me.columnRelCode1.MaxLength = 1
            Me.columnRelName2.ReadOnly = true
            Me.columnRelName2.MaxLength = 1
            Me.columnRelCode2.ReadOnly = true
            Me.columnRelCode2.MaxLength = 1
            Me.columnRelName3.ReadOnly = true
            Me.columnRelName3.MaxLength = 1
            Me.columnRelCode3.ReadOnly = true
            Me.columnRelCode3.MaxLength = 1
            Me.columnRelName4.ReadOnly = true
            Me.columnRelName4.MaxLength = 1
            Me.columnRelCode4.ReadOnly = true
            Me.columnRelCode4.MaxLength = 1
            Me.columnBankCode1.ReadOnly = true
            Me.columnBankCode1.MaxLength = 1
            Me.columnBankAcctNo1.ReadOnly = true
            Me.columnBankAcctNo1.MaxLength = 1
            Me.columnBankCode2.ReadOnly = true
            Me.columnBankCode2.MaxLength = 1
            Me.columnBankAcctNo2.ReadOnly = true
            Me.columnBankAcctNo2.MaxLength = 1
            Me.columnBankCode3.ReadOnly = true
            Me.columnBankCode3.MaxLength = 1
            Me.columnBankAcctNo3.ReadOnly = true
            Me.columnBankAcctNo3.MaxLength = 1
            Me.columnFatcaFrResidents.ReadOnly = true
            Me.columnFatcaFrResidents.MaxLength = 1
            Me.columnFatcaFrAddress.ReadOnly = true
            Me.columnFatcaFrAddress.MaxLength = 1
            Me.columnFatcaFrPOBirth.ReadOnly = true
            Me.columnFatcaFrPOBirth.MaxLength = 1
            Me.columnFatcaFrPOBox.ReadOnly = true
            Me.columnFatcaFrPOBox.MaxLength = 1
            Me.columnFatcaPAGrantFrAddr.ReadOnly = true
            Me.columnFatcaPAGrantFrAddr.MaxLength = 1
            Me.columnFatcaFrAccount.ReadOnly = true
            Me.columnFatcaFrAccount.MaxLength = 1
            Me.columnFatcaFrTel.ReadOnly = true
            Me.columnFatcaFrTel.MaxLength = 1
            Me.columnFatcaTIN.ReadOnly = true
            Me.columnFatcaTIN.MaxLength = 1
            Me.columnFatcaNFFE.ReadOnly = true
            Me.columnFatcaPFFI.ReadOnly = true
            Me.columnFatcaMFIGIIN.ReadOnly = true
            Me.columnFatcaMFIGIIN.MaxLength = 1
            Me.columnFatcaFFIGIIN.ReadOnly = true
            Me.columnFatcaFFIGIIN.MaxLength = 1
            Me.columnFatcaRFIGIIN.ReadOnly = true
            Me.columnFatcaRFIGIIN.MaxLength = 1
            Me.columnFatcaCFIGIIN.ReadOnly = true
            Me.columnFatcaCFIGIIN.MaxLength = 1
            Me.columnFatcaExBO.ReadOnly = true
            Me.columnFatcaW8BEN.ReadOnly = true
            Me.columnFatcaW8BENE.ReadOnly = true
            Me.columnFatcaW9.ReadOnly = true
            Me.columnFatcaSignedDate.ReadOnly = true
            Me.columnFatcaSignedDate.MaxLength = 8
            Me.columnFatcaRptAcc.ReadOnly = true
            Me.columnNFTF.ReadOnly = true
            Me.columnFatcaUSPortfolio.ReadOnly = true
            Me.columnBankTransferor1.ReadOnly = true
            Me.columnBankTransferor1.MaxLength = 1
            Me.columnBankTransferor2.ReadOnly = true
            Me.columnBankTransferor2.MaxLength = 1
            Me.columnBankTransferor3.ReadOnly = true
            Me.columnBankTransferor3.MaxLength = 1
            Me.columnReserve.ReadOnly = true
            Me.columnReserveDate.ReadOnly = true
            Me.columnReserveDate.MaxLength = 1
            Me.columnSI.ReadOnly = true
            Me.columnCRSIndClnt.ReadOnly = true
            Me.columnCRSIndFrTaxResident.ReadOnly = true
            Me.columnCRSIndCountry.ReadOnly = true
            Me.columnCRSIndCountry.MaxLength = 1
            Me.columnCRSIndTIN.ReadOnly = true
            Me.columnCRSIndTIN.MaxLength = 1
            Me.columnCRSCpFrTaxResident.ReadOnly = true
            Me.columnCRSCpCountry.ReadOnly = true
            Me.columnCRSCpCountry.MaxLength = 1
            Me.columnCRSCpTIN.ReadOnly = true
            Me.columnCRSCpTIN.MaxLength = 1
            Me.columnCRSMFIGIIN.ReadOnly = true
            Me.columnCRSMFIGIIN.MaxLength = 1
            Me.columnCRSFFIGIIN.ReadOnly = true
            Me.columnCRSFFIGIIN.MaxLength = 1
            Me.columnCRSRFIGIIN.ReadOnly = true
            Me.columnCRSRFIGIIN.MaxLength = 1
            Me.columnCRSCFIGIIN.ReadOnly = true
            Me.columnCRSCFIGIIN.MaxLength = 1
            Me.columnCRSExBO.ReadOnly = true
            Me.columnCRSSignedDate.ReadOnly = true
            Me.columnCRSSignedDate.MaxLength = 8
            Me.columnCRSReason.ReadOnly = true
            Me.columnCRSReason.MaxLength = 1
            Me.columnCRSReasonRemark.ReadOnly = true
            Me.columnCRSReasonRemark.MaxLength = 1
            Me.columnCRSRptAcct.ReadOnly = true
            Me.columnPEP.ReadOnly = true
            Me.columnsource_of_funds.ReadOnly = true
            Me.columnsource_of_funds.MaxLength = 8000
            Me.columnsource_of_funds_remarks.ReadOnly = true
            Me.columnsource_of_funds_remarks.MaxLength = 4000
            Me.columnRiskProfile.ReadOnly = true
            Me.columnIncProvRel.ReadOnly = true
            Me.columnIncProvRel.MaxLength = 1
            Me.columnEPFSS.ReadOnly = true
            Me.columnSI_asset_dec.ReadOnly = true
            Me.columnOP_ip.ReadOnly = true
            Me.columnOP_ip.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSELDALIX_MstClient2Row() As SELDALIX_MstClient2Row
            Return CType(Me.NewRow,SELDALIX_MstClient2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SELDALIX_MstClient2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SELDALIX_MstClient2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_MstClient2RowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowChanged(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_MstClient2RowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowChanging(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstClient2RowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowDeleted(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClient2RowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowDeleting(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
