' Defines a strongly typed in-memory table of client master records, nested in the DsProGenFo
' dataset. It has 98 columns covering income, incorporation and capital figures, status flags,
' related parties, bank accounts, Fatca- and CRS-prefixed declarations and risk fields. Each
' column is reached through a cached DataColumn field that InitVars fills by looking the column up
' by name, and the read-only Column properties hand those fields out. Rows enter either as a
' prebuilt row or through the long Add overload, which fills a new row by position from its
' arguments and appends it. Clone and CreateInstance work together so a copied table is of this
' same type and has its column fields rebound to its own columns.
Namespace RS_UnitPricing
    Partial Public Class DsProGenFo
        Inherits DataSet

        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)

            ''' <summary>
            ''' Each of these private fields holds a reference to one DataColumn of this table. They
            ''' start as Nothing and only InitVars sets them, by finding the column in
            ''' MyBase.Columns under the name in its string. The public Column properties return
            ''' these references, so renaming a column in the schema without updating InitVars
            ''' leaves the matching field Nothing.
            ''' </summary>
            Private columncode As DataColumn

            ''' <summary>
            ''' The Add overload takes AnnualIncm and OthIncmDes as String but OthIncmAmt, AuthCap,
            ''' PaidupCap, RetainEarn and NetWorth as Integer, so callers must pass whole numbers
            ''' for those amounts.
            ''' </summary>
            Private columnAnnualIncm As DataColumn

            Private columnOthIncmDes As DataColumn

            Private columnOthIncmAmt As DataColumn

            Private columnConstitutional As DataColumn

            ''' <summary>
            ''' DateIncorp, AuthDate, PaidupDate, RetainDate and the other Date-suffixed fields are
            ''' passed as String in the Add overload, so no date parsing or checking happens on the
            ''' way into a row.
            ''' </summary>
            Private columnDateIncorp As DataColumn

            Private columnPlaceIncorp As DataColumn

            Private columnBizNature As DataColumn

            Private columnAuthCap As DataColumn

            Private columnPaidupCap As DataColumn

            Private columnRetainEarn As DataColumn

            Private columnAuthDate As DataColumn

            Private columnPaidupDate As DataColumn

            Private columnRetainDate As DataColumn

            ''' <summary>
            ''' ECOSID is passed as a String in the Add overload, while ECOSLmtChk, ECOSShChk and
            ''' ECOSTrd are passed as Integer.
            ''' </summary>
            Private columnECOSID As DataColumn

            Private columnECOSLmtChk As DataColumn

            Private columnECOSShChk As DataColumn

            Private columnECOSTrd As DataColumn

            Private columnLiveQuote As DataColumn

            ''' <summary>
            ''' The Add overload takes Active through SettleProposal as Integer. A caller with no
            ''' value must still pass a number, because an Integer argument cannot be Nothing and
            ''' Nothing converts to 0.
            ''' </summary>
            Private columnActive As DataColumn

            Private columnDormant As DataColumn

            Private columnDefaulter As DataColumn

            Private columnBankruptcy As DataColumn

            Private columnOther As DataColumn

            Private columnOtherDesc As DataColumn

            Private columnStopPayment As DataColumn

            Private columnSuspend As DataColumn

            Private columnLegal As DataColumn

            Private columnSettleProposal As DataColumn

            Private columnRiskStatus As DataColumn

            Private columnNetWorth As DataColumn

            Private columnMrktDepBill As DataColumn

            ''' <summary>
            ''' The Rel and Bank columns repeat in numbered sets: four RelName/RelCode pairs and
            ''' three BankCode/BankAcctNo pairs, with BankTransferor1 to 3 further down. Each number
            ''' is its own column, so another set needs a new field, a new lookup in InitVars and a
            ''' new Add parameter at the matching position.
            ''' </summary>
            Private columnRelName1 As DataColumn

            Private columnRelCode1 As DataColumn

            Private columnRelName2 As DataColumn

            Private columnRelCode2 As DataColumn

            Private columnRelName3 As DataColumn

            Private columnRelCode3 As DataColumn

            Private columnRelName4 As DataColumn

            Private columnRelCode4 As DataColumn

            Private columnBankCode1 As DataColumn

            Private columnBankAcctNo1 As DataColumn

            Private columnBankCode2 As DataColumn

            Private columnBankAcctNo2 As DataColumn

            Private columnBankCode3 As DataColumn

            Private columnBankAcctNo3 As DataColumn

            ''' <summary>
            ''' The Fatca-prefixed fields run from here to FatcaUSPortfolio, with NFTF between them.
            ''' The Add overload mixes String and Integer types among them.
            ''' </summary>
            Private columnFatcaFrResidents As DataColumn

            Private columnFatcaFrAddress As DataColumn

            Private columnFatcaFrPOBirth As DataColumn

            Private columnFatcaFrPOBox As DataColumn

            Private columnFatcaPAGrantFrAddr As DataColumn

            Private columnFatcaFrAccount As DataColumn

            Private columnFatcaFrTel As DataColumn

            Private columnFatcaTIN As DataColumn

            Private columnFatcaNFFE As DataColumn

            Private columnFatcaPFFI As DataColumn

            Private columnFatcaMFIGIIN As DataColumn

            Private columnFatcaFFIGIIN As DataColumn

            Private columnFatcaRFIGIIN As DataColumn

            Private columnFatcaCFIGIIN As DataColumn

            Private columnFatcaExBO As DataColumn

            Private columnFatcaW8BEN As DataColumn

            Private columnFatcaW8BENE As DataColumn

            Private columnFatcaW9 As DataColumn

            Private columnFatcaSignedDate As DataColumn

            Private columnFatcaRptAcc As DataColumn

            ''' <summary>
            ''' NFTF sits between FatcaRptAcc and FatcaUSPortfolio at position 66 of the Add
            ''' overload's value array, so it belongs to the sequence even without the Fatca prefix.
            ''' </summary>
            Private columnNFTF As DataColumn

            Private columnFatcaUSPortfolio As DataColumn

            Private columnBankTransferor1 As DataColumn

            Private columnBankTransferor2 As DataColumn

            Private columnBankTransferor3 As DataColumn

            Private columnReserve As DataColumn

            Private columnReserveDate As DataColumn

            Private columnSI As DataColumn

            ''' <summary>
            ''' The CRS-prefixed fields split into an Ind group (CRSIndClnt to CRSIndTIN) and a Cp
            ''' group (CRSCpFrTaxResident to CRSCpTIN), followed by CRS fields without either infix.
            ''' </summary>
            Private columnCRSIndClnt As DataColumn

            Private columnCRSIndFrTaxResident As DataColumn

            Private columnCRSIndCountry As DataColumn

            Private columnCRSIndTIN As DataColumn

            Private columnCRSCpFrTaxResident As DataColumn

            Private columnCRSCpCountry As DataColumn

            Private columnCRSCpTIN As DataColumn

            Private columnCRSMFIGIIN As DataColumn

            Private columnCRSFFIGIIN As DataColumn

            Private columnCRSRFIGIIN As DataColumn

            Private columnCRSCFIGIIN As DataColumn

            Private columnCRSExBO As DataColumn

            Private columnCRSSignedDate As DataColumn

            Private columnCRSReason As DataColumn

            Private columnCRSReasonRemark As DataColumn

            Private columnCRSRptAcct As DataColumn

            Private columnPEP As DataColumn

            Private columnsource_of_funds As DataColumn

            Private columnsource_of_funds_remarks As DataColumn

            Private columnRiskProfile As DataColumn

            Private columnIncProvRel As DataColumn

            Private columnEPFSS As DataColumn

            Private columnSI_asset_dec As DataColumn

            ''' <summary>
            ''' OP_ip is the last field and also the last entry in InitVars and in the Add
            ''' overload's value array, at index 97. It must therefore be the table's last column
            ''' for the positional fill to land in the right place.
            ''' </summary>
            Private columnOP_ip As DataColumn

            ''' <summary>
            ''' These read-only properties expose the cached columns, so callers can pass a
            ''' DataColumn to row indexers or bindings instead of a name string. Each returns
            ''' Nothing if InitVars has not run yet or found no column of that name.
            ''' DebuggerNonUserCodeAttribute makes the debugger step over them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSIndTINColumn() As DataColumn
                Get
                    Return Me.columnCRSIndTIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpFrTaxResidentColumn() As DataColumn
                Get
                    Return Me.columnCRSCpFrTaxResident
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpCountryColumn() As DataColumn
                Get
                    Return Me.columnCRSCpCountry
                End Get
            End Property

            ''' <summary>
            ''' CRSCpTINColumn and the properties around it do no lookup of their own, so a wrong
            ''' column here can only come from a wrong name string in InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpTINColumn() As DataColumn
                Get
                    Return Me.columnCRSCpTIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSMFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSMFIGIIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSFFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSFFIGIIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSRFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSRFIGIIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSCFIGIIN
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSExBOColumn() As DataColumn
                Get
                    Return Me.columnCRSExBO
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSSignedDateColumn() As DataColumn
                Get
                    Return Me.columnCRSSignedDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSReasonColumn() As DataColumn
                Get
                    Return Me.columnCRSReason
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSReasonRemarkColumn() As DataColumn
                Get
                    Return Me.columnCRSReasonRemark
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSRptAcctColumn() As DataColumn
                Get
                    Return Me.columnCRSRptAcct
                End Get
            End Property

            ''' <summary>
            ''' PEPColumn returns the column that the Add overload fills from its Integer PEP
            ''' argument, element 90 of the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PEPColumn() As DataColumn
                Get
                    Return Me.columnPEP
                End Get
            End Property

            ''' <summary>
            ''' source_of_funds and source_of_funds_remarks keep their underscores in both the
            ''' column names and the property names, so each property name is the column name plus
            ''' "Column".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property source_of_fundsColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property source_of_funds_remarksColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds_remarks
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RiskProfileColumn() As DataColumn
                Get
                    Return Me.columnRiskProfile
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IncProvRelColumn() As DataColumn
                Get
                    Return Me.columnIncProvRel
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EPFSSColumn() As DataColumn
                Get
                    Return Me.columnEPFSS
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SI_asset_decColumn() As DataColumn
                Get
                    Return Me.columnSI_asset_dec
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property

            ''' <summary>
            ''' Count returns Rows.Count, so rows marked Deleted but not yet removed by
            ''' AcceptChanges still count. Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' This is the default property, so table(i) returns row i already cast. An index
            ''' outside 0 to Count - 1 makes Rows(index) throw. The CType assumes every row in Rows
            ''' is a SELDALIX_MstClient2Row, the same assumption the cast of NewRow in the Add
            ''' overload makes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient2Row
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstClient2Row)
                End Get
            End Property

            ''' <summary>
            ''' The four events form before/after pairs for change and delete. All use the
            ''' SELDALIX_MstClient2RowChangeEventHandler delegate type, so handlers are written
            ''' against that type rather than the plain DataRow events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanging As SELDALIX_MstClient2RowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanged As SELDALIX_MstClient2RowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleting As SELDALIX_MstClient2RowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleted As SELDALIX_MstClient2RowChangeEventHandler

            ''' <summary>
            ''' Appends a row the caller built. DataRowCollection.Add throws if the row already
            ''' belongs to a table, this one included, so the row must come from this table's NewRow
            ''' and be added only once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds and appends a row in one call, taking one argument per column in column
            ''' order. The returned row is the same object now in Rows, so later edits to it change
            ''' the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow gives a detached row with this table's schema and column defaults. The
                ' row is not in Rows until the Add call below.
                Dim rowSELDALIX_MstClient2Row As SELDALIX_MstClient2Row = CType(Me.NewRow,SELDALIX_MstClient2Row)
                ' ItemArray assigns by position, not by name, so the order of this list is the
                ' contract. Element 0 (code) goes to column 0, element 90 (PEP) to column 90 and
                ' element 97 (OP_ip) to the last column. Reordering the schema's columns without
                ' reordering this list puts values into the wrong columns wherever the types still
                ' convert.
                Dim columnValuesArray() As Object = New Object() {code, AnnualIncm, OthIncmDes, OthIncmAmt, Constitutional, DateIncorp, PlaceIncorp, BizNature, AuthCap, PaidupCap, RetainEarn, AuthDate, PaidupDate, RetainDate, ECOSID, ECOSLmtChk, ECOSShChk, ECOSTrd, LiveQuote, Active, Dormant, Defaulter, Bankruptcy, Other, OtherDesc, StopPayment, Suspend, Legal, SettleProposal, RiskStatus, NetWorth, MrktDepBill, RelName1, RelCode1, RelName2, RelCode2, RelName3, RelCode3, RelName4, RelCode4, BankCode1, BankAcctNo1, BankCode2, BankAcctNo2, BankCode3, BankAcctNo3, FatcaFrResidents, FatcaFrAddress, FatcaFrPOBirth, FatcaFrPOBox, FatcaPAGrantFrAddr, FatcaFrAccount, FatcaFrTel, FatcaTIN, FatcaNFFE, FatcaPFFI, FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN, FatcaCFIGIIN, FatcaExBO, FatcaW8BEN, FatcaW8BENE, FatcaW9, FatcaSignedDate, FatcaRptAcc, NFTF, FatcaUSPortfolio, BankTransferor1, BankTransferor2, BankTransferor3, Reserve, ReserveDate, SI, CRSIndClnt, CRSIndFrTaxResident, CRSIndCountry, CRSIndTIN, CRSCpFrTaxResident, CRSCpCountry, CRSCpTIN, CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN, CRSExBO, CRSSignedDate, CRSReason, CRSReasonRemark, CRSRptAcct, PEP, source_of_funds, source_of_funds_remarks, RiskProfile, IncProvRel, EPFSS, SI_asset_dec, OP_ip}
                ' Setting ItemArray converts each value to its column's type. It throws if a value
                ' does not fit or if the array has more entries than the table has columns, and
                ' the row is then never added.
                rowSELDALIX_MstClient2Row.ItemArray = columnValuesArray
                ' Adding raises the table's row events and checks its constraints, such as unique
                ' keys. A violation throws, and the row stays out of Rows.
                Me.Rows.Add(rowSELDALIX_MstClient2Row)
                Return rowSELDALIX_MstClient2Row
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema, meaning columns and constraints but no rows. It
                ' creates the copy through CreateInstance, which is why the result can be cast
                ' back to this type.
                Dim cln As SELDALIX_MstClient2DataTable = CType(MyBase.Clone,SELDALIX_MstClient2DataTable)
                ' Running InitVars on the copy points its column fields at the copy's own
                ' DataColumn objects by name. Without this step, the copy's typed Column
                ' properties would not match the columns it actually holds.
                cln.InitVars
                Return cln
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls CreateInstance whenever it needs a fresh table of the same type,
                ' as in Clone and Copy. Returning a plain DataTable would make the CType in Clone
                ' fail with InvalidCastException.
                Return New SELDALIX_MstClient2DataTable()
            End Function

            ''' <summary>
            ''' Declared Friend, so only code in this assembly can call it. It must run after the
            ''' columns exist in MyBase.Columns, and again whenever a table gets new column objects,
            ''' as Clone does for its copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each line looks up a column in MyBase.Columns by name. The lookup falls back to
                ' a case-insensitive match and returns Nothing when no column has the name, so a
                ' misspelled name leaves that field Nothing instead of throwing here. The order of
                ' these lines does not matter because every match is by name.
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
                ' The Fatca lookups follow the same order as the fields and the Add parameters.
                ' Keeping all three lists aligned makes it easy to confirm a column is covered
                ' everywhere.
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
                ' The CRS lookups run from CRSIndClnt to CRSRptAcct. Each string must match the
                ' schema's column name, apart from letter case, for its typed property to return a
                ' column.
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
                ' OP_ip ends the lookup list. A column added to the schema needs its own line here
                ' as well as a field, a property and an Add parameter, or its typed accessor stays
                ' Nothing.
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub

        End Class

    End Class
End Namespace
