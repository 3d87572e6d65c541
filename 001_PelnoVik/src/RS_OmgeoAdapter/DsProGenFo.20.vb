' Defines the columns and typed-row handling of the SELDALIX_MstClient2 table nested in
' DsProGenFo. InitClass creates each column with a name and a type and adds it to the table. It
' then marks every column ReadOnly and caps the length of every String column except RiskProfile.
' New rows come from NewRow, which reaches NewRowFromBuilder, and the four row-event overrides let
' the base DataTable raise its event first before re-raising a typed event with the same row and
' action. Columns must exist before any row is built, because a row's value slots follow the
' table's columns when it is created. With Option Strict Off, implicit narrowing conversions
' compile without casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Builds the table's column set in a fixed order and then applies per-column rules.
            ''' The column fields assigned here are the references that the table's other members
            ''' read, so each must be assigned before any row exists. DebuggerNonUserCode makes the
            ''' debugger step over this method when Just My Code is on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with a Nothing expression, so it stores values instead of
                ' computing them. MappingType.Element makes WriteXml write each value as a child
                ' element named after the column, and a DBNull value is left out of the XML. The
                ' order of the Columns.Add calls sets the ordinals: code is 0, AnnualIncm 1,
                ' OthIncmDes 2 and OthIncmAmt 3. ItemArray follows the same order, so reordering
                ' these lines shifts every positional access.
                Me.columncode = New DataColumn("code", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Columns.Add throws if the table already holds a column with the same name, so
                ' running this method a second time on the same table fails at this first Add.
                MyBase.Columns.Add(Me.columncode)
                Me.columnAnnualIncm = New DataColumn("AnnualIncm", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAnnualIncm)
                Me.columnOthIncmDes = New DataColumn("OthIncmDes", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthIncmDes)
                ' Integer maps to Int32, and a value assigned to this column is converted to Int32
                ' when stored. Both 42 and the string "42" are kept as 42, while "abc" or
                ' 3000000000 cannot convert and the store throws an ArgumentException. InitClass
                ' sets no DefaultValue, so a new row holds DBNull here until a value is assigned.
                Me.columnOthIncmAmt = New DataColumn("OthIncmAmt", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthIncmAmt)
                Me.columnConstitutional = New DataColumn("Constitutional", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnConstitutional)
                Me.columnDateIncorp = New DataColumn("DateIncorp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDateIncorp)
                Me.columnPlaceIncorp = New DataColumn("PlaceIncorp", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceIncorp)
                Me.columnBizNature = New DataColumn("BizNature", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBizNature)
                Me.columnAuthCap = New DataColumn("AuthCap", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuthCap)
                Me.columnPaidupCap = New DataColumn("PaidupCap", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaidupCap)
                Me.columnRetainEarn = New DataColumn("RetainEarn", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRetainEarn)
                Me.columnAuthDate = New DataColumn("AuthDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuthDate)
                Me.columnPaidupDate = New DataColumn("PaidupDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaidupDate)
                Me.columnRetainDate = New DataColumn("RetainDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRetainDate)
                Me.columnECOSID = New DataColumn("ECOSID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECOSID)
                ' ECOSID just above is a String column capped at one character, while ECOSLmtChk,
                ' ECOSShChk and ECOSTrd are Int32 columns with no length limit.
                Me.columnECOSLmtChk = New DataColumn("ECOSLmtChk", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECOSLmtChk)
                Me.columnECOSShChk = New DataColumn("ECOSShChk", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECOSShChk)
                Me.columnECOSTrd = New DataColumn("ECOSTrd", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECOSTrd)
                Me.columnLiveQuote = New DataColumn("LiveQuote", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLiveQuote)
                Me.columnActive = New DataColumn("Active", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                Me.columnDormant = New DataColumn("Dormant", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDormant)
                Me.columnDefaulter = New DataColumn("Defaulter", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaulter)
                Me.columnBankruptcy = New DataColumn("Bankruptcy", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankruptcy)
                Me.columnOther = New DataColumn("Other", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOther)
                Me.columnOtherDesc = New DataColumn("OtherDesc", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherDesc)
                Me.columnStopPayment = New DataColumn("StopPayment", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStopPayment)
                Me.columnSuspend = New DataColumn("Suspend", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuspend)
                Me.columnLegal = New DataColumn("Legal", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLegal)
                Me.columnSettleProposal = New DataColumn("SettleProposal", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleProposal)
                ' RiskStatus gets the same 15-character cap as code. RiskProfile, further down, is
                ' a String column that gets no MaxLength and so takes strings of any length.
                Me.columnRiskStatus = New DataColumn("RiskStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskStatus)
                Me.columnNetWorth = New DataColumn("NetWorth", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetWorth)
                Me.columnMrktDepBill = New DataColumn("MrktDepBill", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMrktDepBill)
                ' RelName1 through RelCode4, the BankCode and BankAcctNo pairs and BankTransferor1
                ' to 3 are all String columns, and each one gets MaxLength 1 in the rules below.
                Me.columnRelName1 = New DataColumn("RelName1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelName1)
                Me.columnRelCode1 = New DataColumn("RelCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelCode1)
                Me.columnRelName2 = New DataColumn("RelName2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelName2)
                Me.columnRelCode2 = New DataColumn("RelCode2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelCode2)
                Me.columnRelName3 = New DataColumn("RelName3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelName3)
                Me.columnRelCode3 = New DataColumn("RelCode3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelCode3)
                Me.columnRelName4 = New DataColumn("RelName4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelName4)
                Me.columnRelCode4 = New DataColumn("RelCode4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRelCode4)
                Me.columnBankCode1 = New DataColumn("BankCode1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCode1)
                Me.columnBankAcctNo1 = New DataColumn("BankAcctNo1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAcctNo1)
                Me.columnBankCode2 = New DataColumn("BankCode2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCode2)
                Me.columnBankAcctNo2 = New DataColumn("BankAcctNo2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAcctNo2)
                Me.columnBankCode3 = New DataColumn("BankCode3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCode3)
                Me.columnBankAcctNo3 = New DataColumn("BankAcctNo3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAcctNo3)
                ' Every Fatca String column from here on is capped at one character, except
                ' FatcaSignedDate, which gets 8. The other Fatca columns, such as FatcaNFFE and
                ' FatcaW9, are Int32.
                Me.columnFatcaFrResidents = New DataColumn("FatcaFrResidents", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrResidents)
                Me.columnFatcaFrAddress = New DataColumn("FatcaFrAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrAddress)
                Me.columnFatcaFrPOBirth = New DataColumn("FatcaFrPOBirth", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrPOBirth)
                Me.columnFatcaFrPOBox = New DataColumn("FatcaFrPOBox", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrPOBox)
                Me.columnFatcaPAGrantFrAddr = New DataColumn("FatcaPAGrantFrAddr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaPAGrantFrAddr)
                Me.columnFatcaFrAccount = New DataColumn("FatcaFrAccount", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrAccount)
                Me.columnFatcaFrTel = New DataColumn("FatcaFrTel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFrTel)
                Me.columnFatcaTIN = New DataColumn("FatcaTIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaTIN)
                Me.columnFatcaNFFE = New DataColumn("FatcaNFFE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaNFFE)
                Me.columnFatcaPFFI = New DataColumn("FatcaPFFI", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaPFFI)
                Me.columnFatcaMFIGIIN = New DataColumn("FatcaMFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaMFIGIIN)
                Me.columnFatcaFFIGIIN = New DataColumn("FatcaFFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaFFIGIIN)
                Me.columnFatcaRFIGIIN = New DataColumn("FatcaRFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaRFIGIIN)
                Me.columnFatcaCFIGIIN = New DataColumn("FatcaCFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaCFIGIIN)
                Me.columnFatcaExBO = New DataColumn("FatcaExBO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaExBO)
                Me.columnFatcaW8BEN = New DataColumn("FatcaW8BEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaW8BEN)
                Me.columnFatcaW8BENE = New DataColumn("FatcaW8BENE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaW8BENE)
                Me.columnFatcaW9 = New DataColumn("FatcaW9", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaW9)
                Me.columnFatcaSignedDate = New DataColumn("FatcaSignedDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaSignedDate)
                Me.columnFatcaRptAcc = New DataColumn("FatcaRptAcc", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaRptAcc)
                Me.columnNFTF = New DataColumn("NFTF", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNFTF)
                Me.columnFatcaUSPortfolio = New DataColumn("FatcaUSPortfolio", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFatcaUSPortfolio)
                Me.columnBankTransferor1 = New DataColumn("BankTransferor1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankTransferor1)
                Me.columnBankTransferor2 = New DataColumn("BankTransferor2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankTransferor2)
                Me.columnBankTransferor3 = New DataColumn("BankTransferor3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankTransferor3)
                ' Reserve is Int32, while ReserveDate is a String column capped at one character.
                Me.columnReserve = New DataColumn("Reserve", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReserve)
                Me.columnReserveDate = New DataColumn("ReserveDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReserveDate)
                Me.columnSI = New DataColumn("SI", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSI)
                ' Every CRS String column is capped at one character, except CRSSignedDate, which
                ' gets 8. CRSIndClnt, CRSIndFrTaxResident, CRSCpFrTaxResident, CRSExBO and
                ' CRSRptAcct are Int32.
                Me.columnCRSIndClnt = New DataColumn("CRSIndClnt", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSIndClnt)
                Me.columnCRSIndFrTaxResident = New DataColumn("CRSIndFrTaxResident", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSIndFrTaxResident)
                Me.columnCRSIndCountry = New DataColumn("CRSIndCountry", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSIndCountry)
                Me.columnCRSIndTIN = New DataColumn("CRSIndTIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSIndTIN)
                Me.columnCRSCpFrTaxResident = New DataColumn("CRSCpFrTaxResident", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSCpFrTaxResident)
                Me.columnCRSCpCountry = New DataColumn("CRSCpCountry", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSCpCountry)
                Me.columnCRSCpTIN = New DataColumn("CRSCpTIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSCpTIN)
                Me.columnCRSMFIGIIN = New DataColumn("CRSMFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSMFIGIIN)
                Me.columnCRSFFIGIIN = New DataColumn("CRSFFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSFFIGIIN)
                Me.columnCRSRFIGIIN = New DataColumn("CRSRFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSRFIGIIN)
                Me.columnCRSCFIGIIN = New DataColumn("CRSCFIGIIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSCFIGIIN)
                Me.columnCRSExBO = New DataColumn("CRSExBO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSExBO)
                Me.columnCRSSignedDate = New DataColumn("CRSSignedDate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSSignedDate)
                Me.columnCRSReason = New DataColumn("CRSReason", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSReason)
                Me.columnCRSReasonRemark = New DataColumn("CRSReasonRemark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSReasonRemark)
                Me.columnCRSRptAcct = New DataColumn("CRSRptAcct", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRSRptAcct)
                Me.columnPEP = New DataColumn("PEP", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPEP)
                ' The name string passed to DataColumn, not the field name, is what
                ' row("source_of_funds") lookups and XML element names use. Changing the string
                ' therefore changes both, while code that uses the field keeps working.
                Me.columnsource_of_funds = New DataColumn("source_of_funds", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds)
                Me.columnsource_of_funds_remarks = New DataColumn("source_of_funds_remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsource_of_funds_remarks)
                Me.columnRiskProfile = New DataColumn("RiskProfile", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskProfile)
                Me.columnIncProvRel = New DataColumn("IncProvRel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncProvRel)
                Me.columnEPFSS = New DataColumn("EPFSS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFSS)
                Me.columnSI_asset_dec = New DataColumn("SI_asset_dec", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSI_asset_dec)
                ' OP_ip is added last, so it has the highest ordinal. A column inserted before it
                ' shifts OP_ip's ordinal and any ItemArray index taken from it.
                Me.columnOP_ip = New DataColumn("OP_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                ' ReadOnly is enforced only once a row belongs to the table. A detached row from
                ' NewSELDALIX_MstClient2Row can still take values. After Rows.Add, any assignment
                ' to these columns throws ReadOnlyException, so values must be in place before the
                ' row is added.
                Me.columncode.ReadOnly = true
                ' MaxLength counts the characters of a String value. With code capped at 15, a
                ' 15-character value is stored and a 16-character one is rejected with an
                ' ArgumentException. A column left without MaxLength keeps the default of -1,
                ' meaning no limit.
                Me.columncode.MaxLength = 15
                Me.columnAnnualIncm.ReadOnly = true
                ' AnnualIncm is a String column capped at 4 characters, so "1234" fits and "12345"
                ' is rejected.
                Me.columnAnnualIncm.MaxLength = 4
                Me.columnOthIncmDes.ReadOnly = true
                ' A MaxLength of 1 admits only the empty string or a single character: "Y" fits
                ' and "YN" is rejected. The same limit applies to every column below that is given
                ' MaxLength = 1.
                Me.columnOthIncmDes.MaxLength = 1
                ' No Integer column gets a MaxLength here. Their values are bounded only by the
                ' Int32 range, -2147483648 to 2147483647.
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
                ' FatcaSignedDate, like CRSSignedDate below, is a String column capped at 8
                ' characters. An eight-character value fits and a nine-character one is rejected.
                ' The text is not parsed, so no date check happens in this table.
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
                ' source_of_funds allows up to 8000 characters and source_of_funds_remarks up to
                ' 4000. These are the widest limits in this table.
                Me.columnsource_of_funds.MaxLength = 8000
                Me.columnsource_of_funds_remarks.ReadOnly = true
                Me.columnsource_of_funds_remarks.MaxLength = 4000
                ' RiskProfile is marked ReadOnly but, unlike every other String column here, gets
                ' no MaxLength, so the table does not limit its length.
                Me.columnRiskProfile.ReadOnly = true
                Me.columnIncProvRel.ReadOnly = true
                Me.columnIncProvRel.MaxLength = 1
                Me.columnEPFSS.ReadOnly = true
                Me.columnSI_asset_dec.ReadOnly = true
                Me.columnOP_ip.ReadOnly = true
                ' OP_ip holds up to 50 characters. As with every column here, its rules are set
                ' inside InitClass, before any row is created, so they cover all rows of the
                ' table.
                Me.columnOP_ip.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a new row shaped to this table's columns, with RowState Detached. It does
            ''' not appear in Rows until it is passed to Rows.Add. Because InitClass sets no
            ''' DefaultValue, its values start as DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_MstClient2Row() As SELDALIX_MstClient2Row
                ' NewRow goes through NewRowFromBuilder, so this CType cast cannot fail for a row
                ' of this table.
                Return CType(Me.NewRow,SELDALIX_MstClient2Row)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The DataTable calls this for every row it creates, including rows made while
                ' loading data. Every row in the table is therefore an SELDALIX_MstClient2Row,
                ' which the casts in the event overrides rely on.
                Return New SELDALIX_MstClient2Row(builder)
            End Function
            
            ''' <summary>
            ''' The DataTable uses this type when it builds row arrays, such as the results of
            ''' Select or GetErrors. Those arrays can therefore be cast to SELDALIX_MstClient2Row().
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_MstClient2Row)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied. The base call comes first, so handlers of
            ''' the untyped RowChanged event see the change before handlers of the typed event. The
            ''' row and e.Action, for example Add, Change or Commit, pass through unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' SELDALIX_MstClient2RowChangedEvent is the event's backing field. Testing it for
                ' Nothing skips building the event-args object when no handler is attached.
                If (Not (Me.SELDALIX_MstClient2RowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient2RowChanged(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by any handler, untyped or
            ''' typed, propagates out of the edit and the change is not applied, so a handler can
            ''' veto an Add or a Change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanging first, so if one of its handlers
                ' throws, the typed RowChanging event never fires.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_MstClient2RowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient2RowChanging(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after Delete has marked the row, so its RowState is Deleted. Reading its
            ''' current values then throws DeletedRowInaccessibleException. A handler has to read
            ''' through DataRowVersion.Original, and only when that version exists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The typed RowDeleted is raised only after the base handlers have run, and
                ' e.Action is passed through unchanged.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_MstClient2RowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient2RowDeleted(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, while its current values can still be read.
            ''' As in OnRowChanging, an exception from a handler stops the delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The untyped RowDeleting handlers run before the typed ones, in the same order as
                ' in the other overrides.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_MstClient2RowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_MstClient2RowDeleting(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of Rows outright instead of marking it deleted, so no Deleted row
            ''' is left behind and GetChanges does not report it. Calling the row's Delete instead
            ''' keeps a pending deletion. ReadOnly columns do not block removal, because no column
            ''' value is set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                ' Rows.Remove accepts only a row that is currently in this collection, so passing
                ' Nothing or a row of another table throws. Afterwards the row is Detached and can
                ' be added again with Rows.Add.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
