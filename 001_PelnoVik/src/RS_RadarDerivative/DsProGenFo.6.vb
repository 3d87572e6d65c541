Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' These fields hold references to the table's own DataColumn objects. They are filled
            ''' only by InitVars, and until that runs every one of them is Nothing. They are never
            ''' reassigned anywhere else in this class, so they point at the columns of this
            ''' instance only. A clone gets fresh references to its own columns.
            ''' </summary>
            Private columncode As DataColumn
            
            ''' <summary>
            ''' The add method takes AnnualIncm as a String but OthIncmAmt as an Integer. Code that
            ''' fills a row through that method must therefore bring each value into its own form
            ''' before the call. This class does no parsing or conversion of its own.
            ''' </summary>
            Private columnAnnualIncm As DataColumn
            
            ''' <summary>
            ''' OthIncmDes and OthIncmAmt sit side by side, at positions 2 and 3 of the add method's
            ''' value array. Swapping them there would send text into the slot whose parameter is an
            ''' Integer, and the conversion would throw.
            ''' </summary>
            Private columnOthIncmDes As DataColumn
            
            Private columnOthIncmAmt As DataColumn
            
            Private columnConstitutional As DataColumn
            
            ''' <summary>
            ''' DateIncorp is passed to the add method as a String. So are AuthDate, PaidupDate,
            ''' RetainDate, FatcaSignedDate, ReserveDate and CRSSignedDate. Nothing in this class
            ''' parses a date or checks its format.
            ''' </summary>
            Private columnDateIncorp As DataColumn
            
            Private columnPlaceIncorp As DataColumn
            
            Private columnBizNature As DataColumn
            
            ''' <summary>
            ''' AuthCap, PaidupCap and RetainEarn are each passed as an Integer. Through the add
            ''' method they are therefore limited to the Int32 range of -2,147,483,648 to
            ''' 2,147,483,647, and a larger figure cannot reach the column by that path.
            ''' </summary>
            Private columnAuthCap As DataColumn
            
            Private columnPaidupCap As DataColumn
            
            Private columnRetainEarn As DataColumn
            
            ''' <summary>
            ''' AuthDate, PaidupDate and RetainDate follow the three capital amounts in the same
            ''' order, at positions 11 to 13 of the value array. Each date therefore sits three
            ''' slots after its amount: AuthCap is at 8 and AuthDate at 11.
            ''' </summary>
            Private columnAuthDate As DataColumn
            
            Private columnPaidupDate As DataColumn
            
            Private columnRetainDate As DataColumn
            
            ''' <summary>
            ''' In the ECOS group only ECOSID is a String. ECOSLmtChk, ECOSShChk and ECOSTrd follow
            ''' it at positions 15 to 17, and all three are Integers in the add method.
            ''' </summary>
            Private columnECOSID As DataColumn
            
            Private columnECOSLmtChk As DataColumn
            
            Private columnECOSShChk As DataColumn
            
            Private columnECOSTrd As DataColumn
            
            Private columnLiveQuote As DataColumn
            
            ''' <summary>
            ''' Active through SettleProposal are Integers in the add method, so a caller cannot
            ''' leave one of them empty that way. Nothing passed for an Integer parameter becomes 0
            ''' before the value array is built, and 0 is what gets stored.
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
            
            ''' <summary>
            ''' RiskStatus is a String at position 29. Its neighbours are SettleProposal at 28 and
            ''' NetWorth at 30, and both are passed as Integers. A one-slot shift here puts text
            ''' into an Integer slot.
            ''' </summary>
            Private columnRiskStatus As DataColumn
            
            ''' <summary>
            ''' NetWorth is an Integer in the add method, so it has the same Int32 limit as the
            ''' capital amounts.
            ''' </summary>
            Private columnNetWorth As DataColumn
            
            Private columnMrktDepBill As DataColumn
            
            ''' <summary>
            ''' The four RelName and RelCode pairs are interleaved in the value array, from RelName1
            ''' at 32 to RelCode4 at 39. A fifth pair would mean inserting two slots and moving
            ''' every later value by two.
            ''' </summary>
            Private columnRelName1 As DataColumn
            
            Private columnRelCode1 As DataColumn
            
            Private columnRelName2 As DataColumn
            
            Private columnRelCode2 As DataColumn
            
            Private columnRelName3 As DataColumn
            
            Private columnRelCode3 As DataColumn
            
            Private columnRelName4 As DataColumn
            
            Private columnRelCode4 As DataColumn
            
            ''' <summary>
            ''' BankCode and BankAcctNo come as three pairs at positions 40 to 45. The three
            ''' BankTransferor fields with the same numbering sit at 68 to 70, so the numbered bank
            ''' data is not contiguous in the array.
            ''' </summary>
            Private columnBankCode1 As DataColumn
            
            Private columnBankAcctNo1 As DataColumn
            
            Private columnBankCode2 As DataColumn
            
            Private columnBankAcctNo2 As DataColumn
            
            Private columnBankCode3 As DataColumn
            
            Private columnBankAcctNo3 As DataColumn
            
            ''' <summary>
            ''' The Fatca fields run from FatcaFrResidents at position 46 to FatcaUSPortfolio at 67.
            ''' NFTF sits inside that run at 66, so moving any earlier Fatca column also moves NFTF.
            ''' </summary>
            Private columnFatcaFrResidents As DataColumn
            
            Private columnFatcaFrAddress As DataColumn
            
            Private columnFatcaFrPOBirth As DataColumn
            
            Private columnFatcaFrPOBox As DataColumn
            
            Private columnFatcaPAGrantFrAddr As DataColumn
            
            Private columnFatcaFrAccount As DataColumn
            
            Private columnFatcaFrTel As DataColumn
            
            Private columnFatcaTIN As DataColumn
            
            ''' <summary>
            ''' FatcaNFFE and FatcaPFFI are Integers, and the four GIIN fields after them are
            ''' Strings. The types change mid-run here, so a misplaced value fails on conversion
            ''' only when it crosses that boundary.
            ''' </summary>
            Private columnFatcaNFFE As DataColumn
            
            Private columnFatcaPFFI As DataColumn
            
            Private columnFatcaMFIGIIN As DataColumn
            
            Private columnFatcaFFIGIIN As DataColumn
            
            Private columnFatcaRFIGIIN As DataColumn
            
            Private columnFatcaCFIGIIN As DataColumn
            
            ''' <summary>
            ''' FatcaExBO, FatcaW8BEN, FatcaW8BENE and FatcaW9 are four Integers in a row, at
            ''' positions 60 to 63. A shift among them converts without error and misplaces a value
            ''' silently.
            ''' </summary>
            Private columnFatcaExBO As DataColumn
            
            Private columnFatcaW8BEN As DataColumn
            
            Private columnFatcaW8BENE As DataColumn
            
            Private columnFatcaW9 As DataColumn
            
            Private columnFatcaSignedDate As DataColumn
            
            ''' <summary>
            ''' FatcaRptAcc is spelled without the final t, while its CRS counterpart is CRSRptAcct.
            ''' Each field, property and lookup string keeps its own column's spelling, so search
            ''' for the exact name when editing.
            ''' </summary>
            Private columnFatcaRptAcc As DataColumn
            
            Private columnNFTF As DataColumn
            
            Private columnFatcaUSPortfolio As DataColumn
            
            Private columnBankTransferor1 As DataColumn
            
            Private columnBankTransferor2 As DataColumn
            
            Private columnBankTransferor3 As DataColumn
            
            ''' <summary>
            ''' Reserve is an Integer and ReserveDate a String, at positions 71 and 72.
            ''' </summary>
            Private columnReserve As DataColumn
            
            Private columnReserveDate As DataColumn
            
            ''' <summary>
            ''' SI at position 73 and SI_asset_dec at 96 are both Integers in the add method, but
            ''' they sit far apart in the column order.
            ''' </summary>
            Private columnSI As DataColumn
            
            ''' <summary>
            ''' CRSIndClnt and CRSIndFrTaxResident are Integers, and CRSIndCountry and CRSIndTIN are
            ''' Strings. The Cp group at 78 to 80 repeats the Integer, String, String pattern, but
            ''' it has no counterpart to CRSIndClnt.
            ''' </summary>
            Private columnCRSIndClnt As DataColumn
            
            Private columnCRSIndFrTaxResident As DataColumn
            
            Private columnCRSIndCountry As DataColumn
            
            Private columnCRSIndTIN As DataColumn
            
            Private columnCRSCpFrTaxResident As DataColumn
            
            Private columnCRSCpCountry As DataColumn
            
            Private columnCRSCpTIN As DataColumn
            
            ''' <summary>
            ''' The four CRS GIIN fields match the four Fatca GIIN fields in name and String type,
            ''' at 81 to 84 against 56 to 59. An order change in one group does not carry over to
            ''' the other by position.
            ''' </summary>
            Private columnCRSMFIGIIN As DataColumn
            
            Private columnCRSFFIGIIN As DataColumn
            
            Private columnCRSRFIGIIN As DataColumn
            
            Private columnCRSCFIGIIN As DataColumn
            
            Private columnCRSExBO As DataColumn
            
            Private columnCRSSignedDate As DataColumn
            
            Private columnCRSReason As DataColumn
            
            Private columnCRSReasonRemark As DataColumn
            
            Private columnCRSRptAcct As DataColumn
            
            ''' <summary>
            ''' PEP is an Integer at position 90. It begins the last run of fields, which ends with
            ''' OP_ip at 97.
            ''' </summary>
            Private columnPEP As DataColumn
            
            ''' <summary>
            ''' source_of_funds and source_of_funds_remarks keep their underscores in both the field
            ''' name and the column name. InitVars looks them up with exactly those strings.
            ''' </summary>
            Private columnsource_of_funds As DataColumn
            
            Private columnsource_of_funds_remarks As DataColumn
            
            ''' <summary>
            ''' RiskProfile is a String at position 93, apart from RiskStatus at 29. The add method
            ''' sets both independently and checks nothing between them.
            ''' </summary>
            Private columnRiskProfile As DataColumn
            
            Private columnIncProvRel As DataColumn
            
            Private columnEPFSS As DataColumn
            
            Private columnSI_asset_dec As DataColumn
            
            ''' <summary>
            ''' OP_ip is the last field and maps to Columns(97), the final slot of the value array.
            ''' A column appended after it gets no value from the add method and keeps its default.
            ''' </summary>
            Private columnOP_ip As DataColumn
            
            ''' <summary>
            ''' CRSIndTIN is at index 77 of the add method's value array, right after CRSIndCountry
            ''' at 76, and it is passed as a String.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSIndTINColumn() As DataColumn
                Get
                    ' Like every ...Column property in this class, this returns the cached field
                    ' without a lookup. It gives Nothing before InitVars has run, or when the
                    ' column name was not found there.
                    Return Me.columnCRSIndTIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSCpFrTaxResident is passed as an Integer at index 78. It starts the Cp group,
            ''' which follows the same pattern as the Ind group at 75 to 77.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpFrTaxResidentColumn() As DataColumn
                Get
                    Return Me.columnCRSCpFrTaxResident
                End Get
            End Property
            
            ''' <summary>
            ''' CRSCpCountry is a String at index 79.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpCountryColumn() As DataColumn
                Get
                    Return Me.columnCRSCpCountry
                End Get
            End Property
            
            ''' <summary>
            ''' CRSCpTIN is a String at index 80. It is the last of the Cp group, and the GIIN group
            ''' follows it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCpTINColumn() As DataColumn
                Get
                    Return Me.columnCRSCpTIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSMFIGIIN is a String at index 81 and opens the CRS GIIN group.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSMFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSMFIGIIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSFFIGIIN is a String at index 82.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSFFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSFFIGIIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSRFIGIIN is a String at index 83.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSRFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSRFIGIIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSCFIGIIN is a String at index 84 and closes the CRS GIIN group.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSCFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSCFIGIIN
                End Get
            End Property
            
            ''' <summary>
            ''' CRSExBO is an Integer at index 85, so through the add method it can never be empty,
            ''' only 0 or another number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSExBOColumn() As DataColumn
                Get
                    Return Me.columnCRSExBO
                End Get
            End Property
            
            ''' <summary>
            ''' CRSSignedDate is a String at index 86, and this class does no date conversion on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSSignedDateColumn() As DataColumn
                Get
                    Return Me.columnCRSSignedDate
                End Get
            End Property
            
            ''' <summary>
            ''' CRSReason at 87 and CRSReasonRemark at 88 are both Strings. Swapping them in the
            ''' value array would raise no error.
            ''' </summary>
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
            
            ''' <summary>
            ''' CRSRptAcct is an Integer at index 89. Its spelling differs from FatcaRptAcc, so a
            ''' search for one name does not find the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CRSRptAcctColumn() As DataColumn
                Get
                    Return Me.columnCRSRptAcct
                End Get
            End Property
            
            ''' <summary>
            ''' PEP is an Integer at index 90.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PEPColumn() As DataColumn
                Get
                    Return Me.columnPEP
                End Get
            End Property
            
            ''' <summary>
            ''' source_of_funds is a String at index 91.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property source_of_fundsColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds
                End Get
            End Property
            
            ''' <summary>
            ''' source_of_funds_remarks is a String at index 92, right after the field it
            ''' accompanies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property source_of_funds_remarksColumn() As DataColumn
                Get
                    Return Me.columnsource_of_funds_remarks
                End Get
            End Property
            
            ''' <summary>
            ''' RiskProfile is a String at index 93.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RiskProfileColumn() As DataColumn
                Get
                    Return Me.columnRiskProfile
                End Get
            End Property
            
            ''' <summary>
            ''' IncProvRel is a String at index 94.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IncProvRelColumn() As DataColumn
                Get
                    Return Me.columnIncProvRel
                End Get
            End Property
            
            ''' <summary>
            ''' EPFSS is an Integer at index 95.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EPFSSColumn() As DataColumn
                Get
                    Return Me.columnEPFSS
                End Get
            End Property
            
            ''' <summary>
            ''' SI_asset_dec is an Integer at index 96.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SI_asset_decColumn() As DataColumn
                Get
                    Return Me.columnSI_asset_dec
                End Get
            End Property
            
            ''' <summary>
            ''' OP_ip is a String at index 97, the last slot of the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OP_ipColumn() As DataColumn
                Get
                    Return Me.columnOP_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids. Code can still read it
            ''' as usual.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in Rows, including rows marked Deleted that have not
                    ' yet been removed by AcceptChanges. A loop up to Count can therefore reach
                    ' deleted rows, and reading their fields throws
                    ' DeletedRowInaccessibleException.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because Item is declared Default, table(i) works the same as table.Item(i). The
            ''' CType cast expects every entry in Rows to be a SELDALIX_MstClient2Row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient2Row
                Get
                    ' Valid indexes run from 0 to Count - 1, and anything outside that range
                    ' throws. The index is a position in Rows, not a key, so it shifts when
                    ' earlier rows are removed.
                    Return CType(Me.Rows(index),SELDALIX_MstClient2Row)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are typed wrappers that deliver SELDALIX_MstClient2Row instances to
            ''' handlers. Handlers attach per table instance, so a table made by Clone starts with
            ''' no handlers attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanging As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' All four events share the SELDALIX_MstClient2RowChangeEventHandler type, so one
            ''' handler method can be attached to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanged As SELDALIX_MstClient2RowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleting As SELDALIX_MstClient2RowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleted As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' This overload adds a row that the caller has already built and filled. It suits the
            ''' case where only some columns are set, because columns never assigned keep the
            ''' defaults NewRow gave them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                ' The row must come from this table's NewRow. DataRowCollection.Add throws
                ' ArgumentException for a row that already belongs to this or another table, so
                ' the same row cannot be added twice.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload cannot leave an Integer column empty, since Integer has no Nothing
            ''' state. A String passed as Nothing is skipped and keeps its default. For example,
            ''' Nothing for RiskStatus keeps its default, while Nothing for NetWorth stores 0.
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
                ' NewRow returns a detached row filled with the column defaults. It stays outside
                ' Rows, and so is not counted by Count or reachable through Item, until it is
                ' added below.
                Dim rowSELDALIX_MstClient2Row As SELDALIX_MstClient2Row = CType(Me.NewRow,SELDALIX_MstClient2Row)
                ' Values are matched to columns by position, not by name. This array must stay in
                ' the same order as the table's Columns collection, which holds 98 values here:
                ' code goes to Columns(0) and OP_ip to Columns(97). If a column is inserted or
                ' moved without reordering this array, every later value lands one column off.
                ' Conversion into a column of another type then throws, and conversion into a
                ' column of the same type succeeds silently. An array longer than the column count
                ' throws ArgumentException.
                Dim columnValuesArray() As Object = New Object() {code, AnnualIncm, OthIncmDes, OthIncmAmt, Constitutional, DateIncorp, PlaceIncorp, BizNature, AuthCap, PaidupCap, RetainEarn, AuthDate, PaidupDate, RetainDate, ECOSID, ECOSLmtChk, ECOSShChk, ECOSTrd, LiveQuote, Active, Dormant, Defaulter, Bankruptcy, Other, OtherDesc, StopPayment, Suspend, Legal, SettleProposal, RiskStatus, NetWorth, MrktDepBill, RelName1, RelCode1, RelName2, RelCode2, RelName3, RelCode3, RelName4, RelCode4, BankCode1, BankAcctNo1, BankCode2, BankAcctNo2, BankCode3, BankAcctNo3, FatcaFrResidents, FatcaFrAddress, FatcaFrPOBirth, FatcaFrPOBox, FatcaPAGrantFrAddr, FatcaFrAccount, FatcaFrTel, FatcaTIN, FatcaNFFE, FatcaPFFI, FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN, FatcaCFIGIIN, FatcaExBO, FatcaW8BEN, FatcaW8BENE, FatcaW9, FatcaSignedDate, FatcaRptAcc, NFTF, FatcaUSPortfolio, BankTransferor1, BankTransferor2, BankTransferor3, Reserve, ReserveDate, SI, CRSIndClnt, CRSIndFrTaxResident, CRSIndCountry, CRSIndTIN, CRSCpFrTaxResident, CRSCpCountry, CRSCpTIN, CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN, CRSExBO, CRSSignedDate, CRSReason, CRSReasonRemark, CRSRptAcct, PEP, source_of_funds, source_of_funds_remarks, RiskProfile, IncProvRel, EPFSS, SI_asset_dec, OP_ip}
                ' ItemArray sets every value in one step, before the row joins the table. A null
                ' entry means no value is given, so that column keeps its default. An array
                ' shorter than Columns also leaves the trailing columns at their defaults.
                rowSELDALIX_MstClient2Row.ItemArray = columnValuesArray
                ' Adding the row makes it visible to Count and Item. It also fires the table's row
                ' change events, since Rows.Add goes through the normal DataTable add path. If the
                ' add throws, the row stays detached and is not returned.
                Me.Rows.Add(rowSELDALIX_MstClient2Row)
                ' The returned row is the same instance that now sits in Rows, so later edits to
                ' it change the table's data directly.
                Return rowSELDALIX_MstClient2Row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast to the typed table works because the base clone builds its copy through
                ' CreateInstance below.
                Dim cln As SELDALIX_MstClient2DataTable = CType(MyBase.Clone,SELDALIX_MstClient2DataTable)
                ' MyBase.Clone copies only the schema, with no rows, and creates the copy through
                ' CreateInstance. The copy's cached column fields start out as Nothing. InitVars
                ' must run before the clone is returned, or every ...Column property on the clone
                ' returns Nothing.
                cln.InitVars
                ' The result is typed as DataTable to match the base signature. Callers must cast
                ' it back to SELDALIX_MstClient2DataTable to reach the typed members.
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base DataTable copy operations call this to get an empty table of the right
                ' runtime type. The cast in Clone depends on it returning this typed table; a
                ' plain DataTable would make that cast throw InvalidCastException.
                Return New SELDALIX_MstClient2DataTable()
            End Function
            
            ''' <summary>
            ''' InitVars is Friend, so other code in the same assembly can call it. It must run
            ''' again after columns are added, removed or renamed on this table, because the fields
            ''' are assigned nowhere else and would keep stale references.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name, so the string has to match the name the
                ' column was created with. The DataColumnCollection name indexer returns Nothing
                ' for a missing name instead of throwing. A renamed column therefore leaves its
                ' field Nothing, and the fault only shows later, when the matching property is
                ' used.
                Me.columncode = MyBase.Columns("code")
                ' The order of these assignments does not matter, unlike the value array in the
                ' add method. Each lookup is by name and touches only its own field.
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
                ' NetWorth is looked up here by the same string that its property reports. A typo
                ' in this string alone would leave NetWorthColumn returning Nothing, while the add
                ' method still writes to position 30.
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
                ' The three BankTransferor lookups come right after the Fatca block, just as they
                ' do in the field list and the value array. All three orders agree for this
                ' stretch.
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
                ' The underscores are part of these two names. A lookup without them finds no
                ' column and leaves the field Nothing.
                Me.columnsource_of_funds = MyBase.Columns("source_of_funds")
                Me.columnsource_of_funds_remarks = MyBase.Columns("source_of_funds_remarks")
                Me.columnRiskProfile = MyBase.Columns("RiskProfile")
                Me.columnIncProvRel = MyBase.Columns("IncProvRel")
                Me.columnEPFSS = MyBase.Columns("EPFSS")
                Me.columnSI_asset_dec = MyBase.Columns("SI_asset_dec")
                ' After this last lookup every field is set, provided each name exists. After a
                ' schema change, a quick check is that no ...Column property returns Nothing.
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
