' Provides the typed access layer for one client-master table inside the DsProGenFo DataSet:
' cached column handles, a typed row indexer and count, two ways to add rows, and cloning that
' keeps the table's type. The column fields are the shared state: InitVars fills them by looking
' up each column by name, and each column accessor just returns its field, so InitVars must have
' run on an instance before those accessors are useful. A row added through the long overload goes
' from positional arguments into an object array, then into a detached row's ItemArray, and only
' then into Rows. Clone relies on CreateInstance to produce the right type and then calls InitVars
' so the copy's handles point at its own columns. Option Strict Off permits implicit narrowing
' conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Returns the DataColumn cached in columnCRSIndTIN instead of searching Columns by
            ''' name, so repeated use costs only a field read. The field holds whatever InitVars
            ''' last found under the name "CRSIndTIN". If no column by that name existed then, the
            ''' getter returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndTINColumn() As DataColumn
                Get
                    Return Me.columnCRSIndTIN
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column accessors, the returned handle can index a row directly, as in
            ''' row(table.CRSCpFrTaxResidentColumn). That skips the by-name lookup that
            ''' row("CRSCpFrTaxResident") would do on every access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCpFrTaxResidentColumn() As DataColumn
                Get
                    Return Me.columnCRSCpFrTaxResident
                End Get
            End Property
            
            ''' <summary>
            ''' The object returned is the live column of this table, not a copy. Changing its
            ''' properties, such as DefaultValue or AllowDBNull, changes the schema for every row in
            ''' the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSCpCountryColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' After Clone, this getter on the copy returns the copy's own column, because Clone
            ''' reruns InitVars on the new table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSMFIGIINColumn() As DataColumn
                Get
                    Return Me.columnCRSMFIGIIN
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode on this and the other members marks them as non-user code, so
            ''' with Just My Code enabled the debugger steps over them instead of stopping inside.
            ''' </summary>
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
            
            ''' <summary>
            ''' Using this column's ColumnName instead of a literal "CRSReason" in a Select or
            ''' RowFilter expression keeps the name in one place.
            ''' </summary>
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
            ''' The handle also serves per-column checks such as row.IsNull(table.PEPColumn), which
            ''' tests for DBNull without converting the stored value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PEPColumn() As DataColumn
                Get
                    Return Me.columnPEP
                End Get
            End Property
            
            ''' <summary>
            ''' Passing this handle with DataRowVersion.Original, as in
            ''' row(table.source_of_fundsColumn, DataRowVersion.Original), reads the value as it
            ''' stood at the last AcceptChanges. This works only for a row that has an original
            ''' version, which a newly added row does not.
            ''' </summary>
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
            
            ''' <summary>
            ''' The cached handle is not refreshed on its own. If the column is later removed from
            ''' Columns, the field still refers to it until InitVars runs again and finds nothing
            ''' under that name.
            ''' </summary>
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
                    Return Me.columnOP_ip
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted, because Rows.Count does not filter by RowState. For example, with 3 rows,
            ''' deleting one leaves Count at 3 until AcceptChanges, after which it is 2.
            ''' Browsable(false) hides the property from property grids and designers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(0) yields the first row already typed as
            ''' SELDALIX_MstClient2Row, with no cast needed at the call site. With Count = 3, valid
            ''' indexes are 0 to 2; any other index makes Rows(index) throw
            ''' IndexOutOfRangeException. A row marked Deleted is still returned, but reading its
            ''' current values throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient2Row
                Get
                    Return CType(Me.Rows(index),SELDALIX_MstClient2Row)
                End Get
            End Property
            
            
            
            
            
            ''' <summary>
            ''' Adds a row the caller has already built, normally from this table's NewRow with
            ''' fields set through the typed row. Rows.Add throws ArgumentNullException for Nothing.
            ''' It throws ArgumentException when the row already belongs to this or another table,
            ''' so a given row can be added only once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_MstClient2Row(ByVal row As SELDALIX_MstClient2Row)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller keeps a
            ''' typed reference and can read any values the table filled in. Values are matched to
            ''' columns by position only. The argument order must therefore follow the order of
            ''' Columns, and a column inserted or reordered elsewhere would shift every later value
            ''' into the wrong column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a detached row that carries the column defaults. The cast holds
                ' only while this table produces SELDALIX_MstClient2Row instances; otherwise it
                ' throws InvalidCastException.
                Dim rowSELDALIX_MstClient2Row As SELDALIX_MstClient2Row = CType(Me.NewRow,SELDALIX_MstClient2Row)
                ' Integer parameters cannot carry Nothing: passing Nothing for OthIncmAmt arrives
                ' as 0 and is stored as 0, not as DBNull. String parameters passed as Nothing stay
                ' Nothing in this array. ItemArray treats such an element as no value given, so
                ' that column keeps its default.
                Dim columnValuesArray() As Object = New Object() {code, AnnualIncm, OthIncmDes, OthIncmAmt, Constitutional, DateIncorp, PlaceIncorp, BizNature, AuthCap, PaidupCap, RetainEarn, AuthDate, PaidupDate, RetainDate, ECOSID, ECOSLmtChk, ECOSShChk, ECOSTrd, LiveQuote, Active, Dormant, Defaulter, Bankruptcy, Other, OtherDesc, StopPayment, Suspend, Legal, SettleProposal, RiskStatus, NetWorth, MrktDepBill, RelName1, RelCode1, RelName2, RelCode2, RelName3, RelCode3, RelName4, RelCode4, BankCode1, BankAcctNo1, BankCode2, BankAcctNo2, BankCode3, BankAcctNo3, FatcaFrResidents, FatcaFrAddress, FatcaFrPOBirth, FatcaFrPOBox, FatcaPAGrantFrAddr, FatcaFrAccount, FatcaFrTel, FatcaTIN, FatcaNFFE, FatcaPFFI, FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN, FatcaCFIGIIN, FatcaExBO, FatcaW8BEN, FatcaW8BENE, FatcaW9, FatcaSignedDate, FatcaRptAcc, NFTF, FatcaUSPortfolio, BankTransferor1, BankTransferor2, BankTransferor3, Reserve, ReserveDate, SI, CRSIndClnt, CRSIndFrTaxResident, CRSIndCountry, CRSIndTIN, CRSCpFrTaxResident, CRSCpCountry, CRSCpTIN, CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN, CRSExBO, CRSSignedDate, CRSReason, CRSReasonRemark, CRSRptAcct, PEP, source_of_funds, source_of_funds_remarks, RiskProfile, IncProvRel, EPFSS, SI_asset_dec, OP_ip}
                ' Setting ItemArray writes each element into the column at the same index. An
                ' array longer than the column count throws ArgumentException, and an array
                ' shorter than it leaves the later columns as they were. A value the column's type
                ' cannot accept throws, and the row then stays detached with the table unchanged.
                rowSELDALIX_MstClient2Row.ItemArray = columnValuesArray
                ' Only at this point does the row join the table. Any constraints the table holds
                ' are checked now, and a violation throws to the caller instead of adding the row.
                Me.Rows.Add(rowSELDALIX_MstClient2Row)
                ' The returned row is attached and has RowState Added until AcceptChanges is
                ' called on it, the table or the DataSet.
                Return rowSELDALIX_MstClient2Row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone obtains the new instance through CreateInstance and copies the
                ' schema, but not the rows, into it. The cast succeeds because CreateInstance
                ' returns this same type.
                Dim cln As SELDALIX_MstClient2DataTable = CType(MyBase.Clone,SELDALIX_MstClient2DataTable)
                ' Rebinds the clone's cached column fields, by name, to the columns now held in
                ' the clone's own Columns collection. This step ties the clone's accessors to its
                ' own columns instead of to whatever the fields held right after construction.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this whenever it needs a new empty table of the same
                ' kind, as in Clone or Copy. That keeps copies typed as
                ' SELDALIX_MstClient2DataTable rather than a plain DataTable.
                Return New SELDALIX_MstClient2DataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in this table's Columns and stores it in the field that
            ''' the matching accessor returns. It must run after the columns exist, and again on any
            ''' instance whose columns were produced by copying, as Clone does. A name that is not
            ''' found sets that field to Nothing without raising an error, so a renamed column shows
            ''' up later as Nothing from its accessor, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of DataColumnCollection tries an exact match first and then a
                ' case-insensitive one. So "code" also finds a column named "Code" when no exact
                ' match exists, and it throws if several columns differ only by case.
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
                ' Each numbered name and code is its own column with its own lookup. One missing
                ' name therefore leaves only its own field as Nothing, and the others still bind.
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
                ' These lookups return the same column objects that ItemArray writes to by
                ' position in the Add overload. A field bound here and a value placed there reach
                ' the same column only while the names and positions agree.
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
                ' Names with underscores are matched exactly as written. The lookup does no
                ' translation between "source_of_funds" and any other spelling except the
                ' case-insensitive fallback.
                Me.columnsource_of_funds = MyBase.Columns("source_of_funds")
                Me.columnsource_of_funds_remarks = MyBase.Columns("source_of_funds_remarks")
                Me.columnRiskProfile = MyBase.Columns("RiskProfile")
                Me.columnIncProvRel = MyBase.Columns("IncProvRel")
                Me.columnEPFSS = MyBase.Columns("EPFSS")
                Me.columnSI_asset_dec = MyBase.Columns("SI_asset_dec")
                ' This is the last lookup. The fields are assigned in the same order as the values
                ' in the Add overload's array, although order has no effect here because each
                ' lookup is by name.
                Me.columnOP_ip = MyBase.Columns("OP_ip")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
