' Declares a typed, strongly named view over one table of the DsProGenFo DataSet, with read-only
' accessors for its columns, typed row access and two ways to add rows. Every column accessor
' returns a DataColumn reference cached in a field, and InitVars fills those fields by looking
' each column up by name in the table's own Columns collection. Clone and CreateInstance work
' together: the base clone builds an instance through CreateInstance, and InitVars then rebinds
' the copy's cached fields. The wide AddSELDALIX_MstClient2Row overload writes its 98 arguments by
' position, so their order must match the column order.
Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Returns the column object cached in columnCRSIndTIN rather than searching Columns by
            ''' name, so repeated access costs a field read; it is Nothing until InitVars has run on
            ''' this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndTINColumn() As DataColumn
                Get
                    ' The cached field is only as current as the last InitVars call, so a column
                    ' renamed or removed after that still shows the old reference here.
                    Return Me.columnCRSIndTIN
                End Get
            End Property
            
            ''' <summary>
            ''' Same cached-field pattern as the other accessors; code that reads or writes row
            ''' values through this column object works against the DataColumn bound by InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCpFrTaxResidentColumn() As DataColumn
                Get
                    Return Me.columnCRSCpFrTaxResident
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCpCountryColumn() As DataColumn
                Get
                    ' The value comes from the lookup of "CRSCpCountry" in InitVars, so renaming
                    ' that column in the schema without updating that string leaves this returning
                    ' Nothing.
                    Return Me.columnCRSCpCountry
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCpTINColumn() As DataColumn
                Get
                    Return Me.columnCRSCpTIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSMFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSMFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSFFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSFFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSRFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSRFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSCFIGIIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSExBOColumn() As DataColumn
                Get
                    ' Callers can pass this column object to DataRow indexers or to filter and
                    ' sort expressions built from its ColumnName instead of hard-coding the name.
                    Return Me.columnCRSExBO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSSignedDateColumn() As DataColumn
                Get
                    Return Me.columnCRSSignedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSReasonColumn() As DataColumn
                Get
                    Return Me.columnCRSReason
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSReasonRemarkColumn() As DataColumn
                Get
                    Return Me.columnCRSReasonRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSRptAcctColumn() As DataColumn
                Get
                    Return Me.columnCRSRptAcct
                End Get
            End Property
            
            ''' <summary>
            ''' All accessors in this class are read-only; the only place that assigns their backing
            ''' fields is InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PEPColumn() As DataColumn
                Get
                    Return Me.columnPEP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property source_of_fundsColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property source_of_funds_remarksColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds_remarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RiskProfileColumn() As DataColumn
                Get
                    Return Me.columnRiskProfile
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncProvRelColumn() As DataColumn
                Get
                    Return Me.columnIncProvRel
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFSSColumn() As DataColumn
                Get
                    Return Me.columnEPFSS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SI_asset_decColumn() As DataColumn
                Get
                    Return Me.columnSI_asset_dec
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As DataColumn
                Get
                    ' Last of the cached accessors, matching the last field bound in InitVars and
                    ' the last value in the wide add overload.
                    Return Me.columnOP_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this count out of designer property grids; it is a live count
            ''' and not a stored value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been removed by AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so callers can write table(i) to get a typed row without casting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient2Row
                Get
                    ' An index outside 0 to Count-1 makes the Rows indexer throw
                    ' IndexOutOfRangeException, and the cast assumes each row in this table is of
                    ' the typed row class.
                    Return CType(Me.Rows(index),SELDALIX_MstClient2Row)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds an existing typed row, normally one obtained from this table's NewRow and
            ''' already filled by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                ' Rows.Add throws if the row already belongs to a table, including this one, or if
                ' a constraint the table enforces is broken.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a complete row in one call; the 98 parameters cover every column
            ''' bound in InitVars, and the Integer parameters cannot carry DBNull, so this overload
            ''' always writes a number into those columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_MstClient2Row(ByVal code As String, ByVal AnnualIncm As String, ByVal OthIncmDes As String, ByVal OthIncmAmt As Integer, ByVal Constitutional As String, ByVal DateIncorp As String, ByVal PlaceIncorp As String, ByVal BizNature As String, ByVal AuthCap As Integer, ByVal PaidupCap As Integer, ByVal RetainEarn As Integer, ByVal AuthDate As String, ByVal PaidupDate As String, ByVal RetainDate As String, ByVal ECOSID As String, ByVal ECOSLmtChk As Integer, ByVal ECOSShChk As Integer, ByVal ECOSTrd As Integer, ByVal LiveQuote As Integer, ByVal Active As Integer, ByVal Dormant As Integer, ByVal Defaulter As Integer, ByVal Bankruptcy As Integer, ByVal Other As Integer, ByVal OtherDesc As Integer, ByVal StopPayment As Integer, ByVal Suspend As Integer, ByVal Legal As Integer, ByVal SettleProposal As Integer, ByVal RiskStatus As String, ByVal NetWorth As Integer, ByVal MrktDepBill As String, ByVal RelName1 As String, ByVal RelCode1 As String, ByVal RelName2 As String, ByVal RelCode2 As String, ByVal RelName3 As String, ByVal RelCode3 As String, ByVal RelName4 As String, ByVal RelCode4 As String, ByVal BankCode1 As String, ByVal BankAcctNo1 As String, ByVal BankCode2 As String, ByVal BankAcctNo2 As String, ByVal BankCode3 As String, ByVal BankAcctNo3 As String, ByVal FatcaFrResidents As String, ByVal FatcaFrAddress As String, ByVal FatcaFrPOBirth As String, ByVal FatcaFrPOBox As String, ByVal FatcaPAGrantFrAddr As String, ByVal FatcaFrAccount As String, ByVal FatcaFrTel As String, ByVal FatcaTIN As String, ByVal FatcaNFFE As Integer, ByVal FatcaPFFI As Integer, ByVal FatcaMFIGIIN As String, ByVal FatcaFFIGIIN As String, ByVal FatcaRFIGIIN As String, ByVal FatcaCFIGIIN As String, ByVal FatcaExBO As Integer, ByVal FatcaW8BEN As Integer, ByVal FatcaW8BENE As Integer, ByVal FatcaW9 As Integer, ByVal FatcaSignedDate As String, ByVal FatcaRptAcc As Integer, ByVal NFTF As Integer, ByVal FatcaUSPortfolio As Integer, ByVal BankTransferor1 As String, ByVal BankTransferor2 As String, ByVal BankTransferor3 As String, ByVal Reserve As Integer, ByVal ReserveDate As String, ByVal SI As Integer, ByVal CRSIndClnt As Integer, ByVal CRSIndFrTaxResident As Integer, ByVal CRSIndCountry As String, ByVal CRSIndTIN As String, ByVal CRSCpFrTaxResident As Integer, ByVal CRSCpCountry As String, ByVal CRSCpTIN As String, ByVal CRSMFIGIIN As String, ByVal CRSFFIGIIN As String, ByVal CRSRFIGIIN As String, ByVal CRSCFIGIIN As String, ByVal CRSExBO As Integer, ByVal CRSSignedDate As String, ByVal CRSReason As String, ByVal CRSReasonRemark As String, ByVal CRSRptAcct As Integer, ByVal PEP As Integer, ByVal source_of_funds As String, ByVal source_of_funds_remarks As String, ByVal RiskProfile As String, ByVal IncProvRel As String, ByVal EPFSS As Integer, ByVal SI_asset_dec As Integer, ByVal OP_ip As String) As SELDALIX_MstClient2Row
                ' NewRow gives a detached row carrying this table's schema and column defaults; it
                ' is not part of Rows until the Add below.
                Dim rowSELDALIX_MstClient2Row As SELDALIX_MstClient2Row = CType(Me.NewRow,SELDALIX_MstClient2Row)
                ' The array order is the contract with the schema: ItemArray assigns by ordinal,
                ' so the Nth value goes into the column at ordinal N-1, and OthIncmAmt, fourth in
                ' the array, fills ordinal 3. Reordering either the parameters or the columns
                ' silently shifts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {code, AnnualIncm, OthIncmDes, OthIncmAmt, Constitutional, DateIncorp, PlaceIncorp, BizNature, AuthCap, PaidupCap, RetainEarn, AuthDate, PaidupDate, RetainDate, ECOSID, ECOSLmtChk, ECOSShChk, ECOSTrd, LiveQuote, Active, Dormant, Defaulter, Bankruptcy, Other, OtherDesc, StopPayment, Suspend, Legal, SettleProposal, RiskStatus, NetWorth, MrktDepBill, RelName1, RelCode1, RelName2, RelCode2, RelName3, RelCode3, RelName4, RelCode4, BankCode1, BankAcctNo1, BankCode2, BankAcctNo2, BankCode3, BankAcctNo3, FatcaFrResidents, FatcaFrAddress, FatcaFrPOBirth, FatcaFrPOBox, FatcaPAGrantFrAddr, FatcaFrAccount, FatcaFrTel, FatcaTIN, FatcaNFFE, FatcaPFFI, FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN, FatcaCFIGIIN, FatcaExBO, FatcaW8BEN, FatcaW8BENE, FatcaW9, FatcaSignedDate, FatcaRptAcc, NFTF, FatcaUSPortfolio, BankTransferor1, BankTransferor2, BankTransferor3, Reserve, ReserveDate, SI, CRSIndClnt, CRSIndFrTaxResident, CRSIndCountry, CRSIndTIN, CRSCpFrTaxResident, CRSCpCountry, CRSCpTIN, CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN, CRSExBO, CRSSignedDate, CRSReason, CRSReasonRemark, CRSRptAcct, PEP, source_of_funds, source_of_funds_remarks, RiskProfile, IncProvRel, EPFSS, SI_asset_dec, OP_ip}
                ' Setting ItemArray converts each value to its column's type and throws if a value
                ' cannot be converted or if the array holds more items than there are columns. A
                ' string argument passed as Nothing makes that column take its default value
                ' instead.
                rowSELDALIX_MstClient2Row.ItemArray = columnValuesArray
                ' The row joins the table in the Added state; if a constraint fails here it
                ' throws, and the caller gets no row back.
                Me.Rows.Add(rowSELDALIX_MstClient2Row)
                ' Returning the same row lets the caller keep editing it; later changes go
                ' straight into the table because the row is already attached.
                Return rowSELDALIX_MstClient2Row
            End Function
            
            ''' <summary>
            ''' Copies the schema without data; the override exists so the result is this typed
            ''' class with working column accessors, not a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates its new instance through CreateInstance, which is why
                ' casting the result to this class succeeds.
                Dim cln As SELDALIX_MstClient2DataTable = CType(MyBase.Clone,SELDALIX_MstClient2DataTable)
                ' Rebinds the copy's cached column fields to the DataColumn objects in the copy's
                ' own Columns collection, so its accessors do not return Nothing or point at
                ' columns owned by another table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh empty table of the same kind, as
            ''' in Clone above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here, not a plain DataTable, is what keeps copies made
                ' by the base class castable to SELDALIX_MstClient2DataTable.
                Return New SELDALIX_MstClient2DataTable()
            End Function
            
            ''' <summary>
            ''' Must run after the columns exist in the Columns collection and again after any
            ''' operation that produces a new set of column objects, as Clone does; before it runs,
            ''' every column accessor returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a name that is not present in the collection returns Nothing rather
                ' than throwing, so a misspelled or renamed column shows up only later as a
                ' Nothing accessor.
                Me.columncode = MyBase.Columns("code")
                Me.columnAnnualIncm = MyBase.Columns("AnnualIncm")
                Me.columnOthIncmDes = MyBase.Columns("OthIncmDes")
                ' Name lookups in DataColumnCollection ignore case unless two columns differ only
                ' by case, so the strings here must match the schema names closely enough to find
                ' one column each.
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
                ' The numbered RelName and RelCode columns are bound in pairs, 1 through 4, in the
                ' same interleaved order as their parameters in the wide add overload.
                Me.columnRelName1 = MyBase.Columns("RelName1")
                Me.columnRelCode1 = MyBase.Columns("RelCode1")
                Me.columnRelName2 = MyBase.Columns("RelName2")
                Me.columnRelCode2 = MyBase.Columns("RelCode2")
                Me.columnRelName3 = MyBase.Columns("RelName3")
                Me.columnRelCode3 = MyBase.Columns("RelCode3")
                Me.columnRelName4 = MyBase.Columns("RelName4")
                Me.columnRelCode4 = MyBase.Columns("RelCode4")
                ' Bank columns follow the same pattern, BankCode and BankAcctNo paired for 1
                ' through 3, matching the parameter order used with ItemArray.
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
                ' The three BankTransferor columns sit between the Fatca group and Reserve here
                ' and in the add overload; keeping both orders aligned avoids shifting values when
                ' either list changes.
                Me.columnBankTransferor1 = MyBase.Columns("BankTransferor1")
                Me.columnBankTransferor2 = MyBase.Columns("BankTransferor2")
                Me.columnBankTransferor3 = MyBase.Columns("BankTransferor3")
                Me.columnReserve = MyBase.Columns("Reserve")
                Me.columnReserveDate = MyBase.Columns("ReserveDate")
                Me.columnSI = MyBase.Columns("SI")
                ' The CRS columns are bound as one contiguous block, matching their position in
                ' the add overload's value array.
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
                ' Last of the 98 bindings; a column added to the schema also needs a field, an
                ' accessor, a line here and a slot in the add overload, or that overload's values
                ' no longer line up by ordinal.
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
