' Defines the schema and row plumbing for the table type SELDALIX_MstClient2DataTable, which is
' nested in the typed DataSet DsProGenFo. InitClass builds each DataColumn with a fixed .NET type
' and adds the columns in a set order. It then marks every column read-only and caps the length of
' most text columns. Rows come from NewSELDALIX_MstClient2Row, which goes through the base NewRow
' into the NewRowFromBuilder override, so rows are the typed row class that GetRowType also
' reports. The four event overrides let the base DataTable raise its own event, then raise a typed
' event that carries the same row, cast to the typed class, and the same action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' InitClass fixes the table's schema. The order of the Columns.Add calls sets each
            ''' column's ordinal: code is 0, AnnualIncm is 1, OthIncmDes is 2, and so on. ItemArray
            ''' and object arrays passed to LoadDataRow follow that order, so inserting or moving
            ''' one Add shifts every later ordinal. Each columnX field must be assigned here before
            ''' its ReadOnly or MaxLength line further down. Otherwise that line dereferences
            ''' Nothing and throws NullReferenceException. DebuggerNonUserCode makes a debugger
            ''' using Just My Code step over this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is built with no expression (Nothing) and MappingType.Element.
                ' WriteXml therefore writes each value as a child element of the row, and ReadXml
                ' looks for it there. No DefaultValue is set and AllowDBNull keeps its default of
                ' True, so a fresh row holds DBNull.Value in each column until a value is stored.
                Me.columncode = New Global.System.Data.DataColumn("code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncode)
                ' AnnualIncm is typed String, so the table stores it as text and does no numeric
                ' checking or arithmetic on it. The only limit it enforces is the MaxLength of 4
                ' set further down.
                Me.columnAnnualIncm = New Global.System.Data.DataColumn("AnnualIncm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAnnualIncm)
                Me.columnOthIncmDes = New Global.System.Data.DataColumn("OthIncmDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthIncmDes)
                ' OthIncmAmt is the first Integer (Int32) column, so its values must lie between
                ' -2,147,483,648 and 2,147,483,647. A value of another type is converted on
                ' assignment: the string "150" stores as 150, while "abc" is rejected with an
                ' ArgumentException.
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
                ' AuthCap, PaidupCap and RetainEarn are Int32 like OthIncmAmt, so they hold whole
                ' numbers only. A Double assigned here is rounded to the nearest even integer when
                ' it is converted, so 2.5 stores as 2 and 3.5 stores as 4.
                Me.columnAuthCap = New Global.System.Data.DataColumn("AuthCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuthCap)
                Me.columnPaidupCap = New Global.System.Data.DataColumn("PaidupCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaidupCap)
                Me.columnRetainEarn = New Global.System.Data.DataColumn("RetainEarn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRetainEarn)
                ' AuthDate, PaidupDate and RetainDate are String columns, not DateTime. The table
                ' neither parses them nor compares them as dates, and sorting or filtering on them
                ' orders them as text.
                Me.columnAuthDate = New Global.System.Data.DataColumn("AuthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuthDate)
                Me.columnPaidupDate = New Global.System.Data.DataColumn("PaidupDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaidupDate)
                Me.columnRetainDate = New Global.System.Data.DataColumn("RetainDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRetainDate)
                Me.columnECOSID = New Global.System.Data.DataColumn("ECOSID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECOSID)
                ' The ECOS columns after ECOSID, and the run from LiveQuote through
                ' SettleProposal, are all Int32. Apart from the Int32 range, the table puts no
                ' limit on them, such as restricting them to 0 or 1. Any such meaning is left to
                ' the code that reads and writes them.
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
                ' RiskStatus is a String column that sits between two Int32 columns. It later
                ' receives a MaxLength of 15, wider than the one-character limit most text columns
                ' here get.
                Me.columnRiskStatus = New Global.System.Data.DataColumn("RiskStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiskStatus)
                Me.columnNetWorth = New Global.System.Data.DataColumn("NetWorth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetWorth)
                Me.columnMrktDepBill = New Global.System.Data.DataColumn("MrktDepBill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMrktDepBill)
                ' The related-party columns are added as pairs, name then code, so their ordinals
                ' alternate: RelName1, RelCode1, RelName2, RelCode2 and so on up to RelCode4.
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
                ' The bank columns alternate in the same way, code then account number for slots 1
                ' to 3. The matching BankTransferor1 to 3 columns are added much later, so their
                ' ordinals are not next to these pairs.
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
                ' The Fatca text columns come first, up to FatcaTIN. They are followed by a mix of
                ' Int32 columns (FatcaNFFE, FatcaPFFI, FatcaExBO, the W8 and W9 ones) and String
                ' ones (the four GIIN columns and FatcaSignedDate).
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
                ' NFTF is added between FatcaRptAcc and FatcaUSPortfolio, so it takes the ordinal
                ' between them even though its name lacks the Fatca prefix.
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
                ' Reserve is Int32 while ReserveDate is String. The pair follows the same split as
                ' AuthCap and AuthDate: amounts as integers, dates as text.
                Me.columnReserve = New Global.System.Data.DataColumn("Reserve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReserve)
                Me.columnReserveDate = New Global.System.Data.DataColumn("ReserveDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReserveDate)
                Me.columnSI = New Global.System.Data.DataColumn("SI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSI)
                ' The CRS columns mix types in a set pattern. The tax-resident and client
                ' indicators, ExBO and RptAcct are Int32. Country, TIN, GIIN, signed date and
                ' reason fields are String.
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
                ' source_of_funds and source_of_funds_remarks are the only lower-case names, and
                ' their text limits of 8000 and 4000 are far larger than those of the other
                ' columns. Code that reads them by name must use these exact spellings, because
                ' column lookups match names.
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
                ' OP_ip is the last column added. Appending new columns after it leaves every
                ' existing ordinal unchanged, which keeps positional reads of ItemArray valid.
                Me.columnOP_ip = New Global.System.Data.DataColumn("OP_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_ip)
                ' Every column is set ReadOnly. A value can still be set on a detached row from
                ' NewSELDALIX_MstClient2Row before Rows.Add. After the row belongs to the table,
                ' assigning any column throws ReadOnlyException, so edits must happen before the
                ' row is added.
                Me.columncode.ReadOnly = true
                ' MaxLength applies only to string values. A 15-character code is accepted, but
                ' storing a 16-character one throws an ArgumentException. String columns left
                ' without a MaxLength keep the default of -1, which means no limit.
                Me.columncode.MaxLength = 15
                Me.columnAnnualIncm.ReadOnly = true
                ' With a limit of 4, AnnualIncm accepts "2500" but rejects "25000", because it is
                ' compared by string length and not by numeric size.
                Me.columnAnnualIncm.MaxLength = 4
                Me.columnOthIncmDes.ReadOnly = true
                ' A MaxLength of 1 allows one character at most. "A" and the empty string are both
                ' accepted, but "AB" is rejected. Many text columns below use this same limit.
                Me.columnOthIncmDes.MaxLength = 1
                Me.columnOthIncmAmt.ReadOnly = true
                ' Int32 columns like OthIncmAmt are only marked ReadOnly. MaxLength is left unset
                ' for them, since it measures string length.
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
                ' RiskStatus and code are the only columns capped at 15 characters.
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
                ' FatcaSignedDate, like CRSSignedDate further down, allows at most 8 characters. A
                ' longer date string must be shortened to fit before it is stored.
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
                ' source_of_funds accepts up to 8000 characters, and the remarks column that
                ' follows accepts up to 4000.
                Me.columnsource_of_funds.MaxLength = 8000
                Me.columnsource_of_funds_remarks.ReadOnly = true
                Me.columnsource_of_funds_remarks.MaxLength = 4000
                ' RiskProfile is a String column with no MaxLength set, so it keeps the default of
                ' -1 and accepts text of any length.
                Me.columnRiskProfile.ReadOnly = true
                Me.columnIncProvRel.ReadOnly = true
                Me.columnIncProvRel.MaxLength = 1
                Me.columnEPFSS.ReadOnly = true
                Me.columnSI_asset_dec.ReadOnly = true
                Me.columnOP_ip.ReadOnly = true
                ' OP_ip is capped at 50 characters. It is the last column configured, and the
                ' method ends once every column has been marked read-only.
                Me.columnOP_ip.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode on this and the following members lets a Just My Code debugger
            ''' step through them without stopping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewSELDALIX_MstClient2Row() As SELDALIX_MstClient2Row
                ' NewRow returns a detached row with RowState Detached and DBNull.Value in every
                ' column. It is not part of Rows until Rows.Add is called with it. The cast works
                ' because the base class builds the row through NewRowFromBuilder.
                Return CType(Me.NewRow,SELDALIX_MstClient2Row)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow builds every row through this override. It must keep returning
                ' SELDALIX_MstClient2Row, or the CType in NewSELDALIX_MstClient2Row and in the event
                ' overrides throws InvalidCastException.
                Return New SELDALIX_MstClient2Row(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' GetRowType tells the base DataTable which row class this table holds. It must
                ' name the same class that NewRowFromBuilder creates, or the two overrides
                ' disagree.
                Return GetType(SELDALIX_MstClient2Row)
            End Function
            
            ''' <summary>
            ''' RowChanged fires after a row is added, changed, committed or rolled back. e.Action
            ''' tells which, for example DataRowAction.Add for Rows.Add and DataRowAction.Commit for
            ''' AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first, so the table's own RowChanged event fires before
                ' the typed SELDALIX_MstClient2RowChanged event. e.Action is passed through
                ' unchanged.
                RaiseEvent SELDALIX_MstClient2RowChanged(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied. If a handler of the table's own
                ' event or of the typed event throws, the exception reaches the code that changed
                ' the row, and the change does not take effect.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_MstClient2RowChanging(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time RowDeleted fires, the row's state is Deleted. Reading its current
                ' values then throws DeletedRowInaccessibleException, so a handler must read them
                ' with DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_MstClient2RowDeleted(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' RowDeleting fires while the row's values can still be read normally. This makes
                ' it the place to inspect a row before its deletion is recorded.
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_MstClient2RowDeleting(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                ' Rows.Remove detaches the row altogether instead of marking it Deleted. No
                ' deletion stays behind for a data adapter update to send, unlike calling
                ' row.Delete. The row must belong to this table, or Remove throws an
                ' ArgumentException.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
