' Defines the column layout of one typed table nested in a DataSet subclass, and ties its rows and
' row events to a dedicated row class. InitClass creates the table's columns and adds them to the
' table in a fixed order. It then sets read-only flags and string length limits on those columns
' through the fields it has just filled. Row creation runs through NewRowFromBuilder, so
' NewSELDALIX_MstClient2Row, the four event overrides and RemoveSELDALIX_MstClient2Row can all
' treat rows as SELDALIX_MstClient2Row. Each event override lets the DataTable base handle the
' untyped event first, then re-raises it as a typed event only when a handler is attached.
Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClient2DataTable
        Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
        
        ''' <summary>
        ''' InitClass builds the schema in two passes. First each column is created, stored in its
        ''' field and added to Columns. Only then are ReadOnly and MaxLength set through those same
        ''' fields. The second pass needs the first to have assigned every field: moving a property
        ''' line above its column's creation would dereference a field that is still Nothing.
        ''' DebuggerNonUserCode makes the debugger step over this method when only user code is
        ''' debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each DataColumn call passes the column name, its .NET type, Nothing as the
            ' expression and MappingType.Element. A Nothing expression makes the column store
            ' values rather than compute them. Element means WriteXml writes the value as a child
            ' element named after the column. The name string is what incoming data is matched
            ' against when it is mapped by column name, so renaming it here breaks that match even
            ' if the field name stays the same.
            Me.columncode = New DataColumn("code", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Columns assigns positions in the order of these Add calls: code is ordinal 0,
            ' AnnualIncm 1, OthIncmDes 2, and so on, which is also the order of values in a row's
            ' ItemArray. Inserting or reordering an Add shifts the ordinal of every later column.
            ' Adding a column whose name is already in the collection throws
            ' DuplicateNameException.
            MyBase.Columns.Add(Me.columncode)
            Me.columnAnnualIncm = New DataColumn("AnnualIncm", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualIncm)
            Me.columnOthIncmDes = New DataColumn("OthIncmDes", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthIncmDes)
            ' OthIncmAmt is the first Integer column, so its values are held as Int32. A value
            ' assigned through the untyped indexer is converted, and a value that cannot be
            ' converted, such as a non-numeric string, is rejected. AllowDBNull is never changed
            ' in this method, so it keeps its default of True and a missing value is stored as
            ' DBNull rather than zero.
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
            ' AuthCap, PaidupCap and RetainEarn are Integer columns, so they only hold whole
            ' numbers within the Int32 range; a value such as 3,000,000,000 fails conversion and
            ' is not stored.
            Me.columnAuthCap = New DataColumn("AuthCap", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthCap)
            Me.columnPaidupCap = New DataColumn("PaidupCap", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidupCap)
            Me.columnRetainEarn = New DataColumn("RetainEarn", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetainEarn)
            ' AuthDate, PaidupDate and RetainDate are String columns, not DateTime, so the table
            ' does no date parsing or checking; any text is stored as given, subject only to the
            ' MaxLength set in the second pass.
            Me.columnAuthDate = New DataColumn("AuthDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthDate)
            Me.columnPaidupDate = New DataColumn("PaidupDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidupDate)
            Me.columnRetainDate = New DataColumn("RetainDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetainDate)
            Me.columnECOSID = New DataColumn("ECOSID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECOSID)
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
            Me.columnRiskStatus = New DataColumn("RiskStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskStatus)
            Me.columnNetWorth = New DataColumn("NetWorth", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetWorth)
            Me.columnMrktDepBill = New DataColumn("MrktDepBill", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrktDepBill)
            ' RelName and RelCode columns are added in alternating pairs, so RelName2 sits two
            ' ordinals after RelName1; code that reads them by position has to step by two. The
            ' BankCode and BankAcctNo columns further down follow the same alternating pattern.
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
            Me.columnReserve = New DataColumn("Reserve", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve)
            Me.columnReserveDate = New DataColumn("ReserveDate", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserveDate)
            Me.columnSI = New DataColumn("SI", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI)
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
            ' source_of_funds and source_of_funds_remarks keep their underscores in both the
            ' column name and the field name, so lookups by name have to use the underscored form.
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
            ' OP_ip is the last column added, so once InitClass finishes its ordinal is
            ' Columns.Count minus one.
            Me.columnOP_ip = New DataColumn("OP_ip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ip)
            ' Every column below is marked read-only, so assigning a value to a row that is
            ' already in the table throws ReadOnlyException. Values can still be set on a detached
            ' row from NewSELDALIX_MstClient2Row before it is added, or by loading data into the
            ' table. Clearing ReadOnly here changes what every caller is allowed to do.
            Me.columncode.ReadOnly = true
            ' MaxLength caps the number of characters a string value may have. code accepts up to
            ' 15, so a 15-character value is stored and a 16-character one is rejected with an
            ' exception. Only String columns get a MaxLength in this method; Integer columns keep
            ' the default of -1, meaning no limit.
            Me.columncode.MaxLength = 15
            Me.columnAnnualIncm.ReadOnly = true
            ' AnnualIncm allows 4 characters: "1234" fits, "12345" does not.
            Me.columnAnnualIncm.MaxLength = 4
            Me.columnOthIncmDes.ReadOnly = true
            ' OthIncmDes and many String columns below get MaxLength 1, so they accept an empty
            ' string or a single character, and any value of two or more characters is rejected
            ' when set. DBNull is not subject to MaxLength.
            Me.columnOthIncmDes.MaxLength = 1
            ' OthIncmAmt only gets ReadOnly because it is an Integer column; every other Integer
            ' column below follows the same pattern.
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
            ' RiskStatus has the same 15-character limit as code.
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
            ' FatcaSignedDate allows 8 characters: an eight-digit value fits and a nine-character
            ' value is rejected.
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
            ' CRSSignedDate has the same 8-character limit as FatcaSignedDate.
            Me.columnCRSSignedDate.MaxLength = 8
            Me.columnCRSReason.ReadOnly = true
            Me.columnCRSReason.MaxLength = 1
            Me.columnCRSReasonRemark.ReadOnly = true
            Me.columnCRSReasonRemark.MaxLength = 1
            Me.columnCRSRptAcct.ReadOnly = true
            Me.columnPEP.ReadOnly = true
            Me.columnsource_of_funds.ReadOnly = true
            ' source_of_funds allows 8000 characters and source_of_funds_remarks 4000, the largest
            ' limits in this table.
            Me.columnsource_of_funds.MaxLength = 8000
            Me.columnsource_of_funds_remarks.ReadOnly = true
            Me.columnsource_of_funds_remarks.MaxLength = 4000
            Me.columnRiskProfile.ReadOnly = true
            Me.columnIncProvRel.ReadOnly = true
            Me.columnIncProvRel.MaxLength = 1
            Me.columnEPFSS.ReadOnly = true
            Me.columnSI_asset_dec.ReadOnly = true
            Me.columnOP_ip.ReadOnly = true
            ' OP_ip is capped at 50 characters. It is the last property set, so every column field
            ' has been configured by the time InitClass returns.
            Me.columnOP_ip.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new row with the table's schema that is not yet in Rows; its RowState stays
        ''' Detached until the caller passes it to Rows.Add. Its columns start as DBNull because
        ''' InitClass gives no column a DefaultValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_MstClient2Row() As SELDALIX_MstClient2Row
            Return CType(Me.NewRow,SELDALIX_MstClient2Row)
        End Function
        
        ''' <summary>
        ''' DataRowBuilder cannot be created outside System.Data, so only the DataTable machinery
        ''' itself calls this method, whether for NewRow or while loading rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates, including rows created while loading data, passes
            ' through here. That makes the casts to SELDALIX_MstClient2Row in
            ' NewSELDALIX_MstClient2Row and in the event overrides valid. Returning any other row
            ' type would make those casts fail.
            Return New SELDALIX_MstClient2Row(builder)
        End Function
        
        ''' <summary>
        ''' GetRowType tells the DataTable base which class its rows are. The base uses it to create
        ''' typed row arrays, so arrays returned by methods such as Select can be cast to arrays of
        ''' SELDALIX_MstClient2Row. It has to name the same class that NewRowFromBuilder constructs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SELDALIX_MstClient2Row)
        End Function
        
        ''' <summary>
        ''' OnRowChanged runs after a row has been added or changed and the new values are in place,
        ''' so typed handlers see the values as they now stand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Me.SELDALIX_MstClient2RowChangedEvent is the backing field Visual Basic creates for
            ' the event, and it is Nothing while no handler is attached. The check skips building
            ' the typed event args when nobody is listening. Calling MyBase first lets the untyped
            ' RowChanged handlers run before the typed ones.
            If (Not (Me.SELDALIX_MstClient2RowChangedEvent) Is Nothing) Then
                ' A new SELDALIX_MstClient2RowChangeEvent is built for each raise. It carries the
                ' row cast from e.Row and e.Action unchanged, so handlers can tell an Add, Change,
                ' Commit or Rollback apart by that action.
                RaiseEvent SELDALIX_MstClient2RowChanged(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' OnRowChanging runs before a change is stored. An exception thrown by an untyped or a
        ''' typed handler reaches the code that made the change, and the change is not applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The untyped RowChanging handlers run first; if one of them throws, the typed
            ' handlers below are never called.
            MyBase.OnRowChanging(e)
            ' The same Nothing check as in OnRowChanged guards each of the four typed events, so
            ' no event args are built when no typed handler is attached.
            If (Not (Me.SELDALIX_MstClient2RowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowChanging(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' OnRowDeleted runs once the row is marked deleted. Reading its current values then throws
        ''' DeletedRowInaccessibleException; for a row whose changes were accepted before deletion,
        ''' its values are still reachable through DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Untyped RowDeleted handlers run before the typed ones, the same order as in the
            ' other overrides.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstClient2RowDeletedEvent) Is Nothing) Then
                ' The cast of e.Row still succeeds for a deleted row, because deletion changes the
                ' row's state, not its class.
                RaiseEvent SELDALIX_MstClient2RowDeleted(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' OnRowDeleting runs before the row is marked deleted, so its values can still be read
        ''' here. A handler that throws stops the delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClient2RowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient2RowDeleting(Me, New SELDALIX_MstClient2RowChangeEvent(CType(e.Row,SELDALIX_MstClient2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows entirely instead of only marking it deleted. Rows.Remove
        ''' deletes the row and then accepts that deletion, so the Deleting and Deleted overrides
        ''' above still fire. Afterwards the table keeps no Deleted row for a later update to send
        ''' to a data source; calling Delete on the row is what keeps one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
            ' Passing a row that belongs to another table, or one that has already been removed,
            ' throws an exception instead of being ignored.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
