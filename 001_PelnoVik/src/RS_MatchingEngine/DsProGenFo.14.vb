Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' Typed table for SELDALIX_MstClient2 rows. Because it inherits TypedTableBase(Of
            ''' SELDALIX_MstClient2Row), For Each and LINQ over the table yield SELDALIX_MstClient2Row
            ''' values with no casting. The XmlSchemaProvider attribute names GetTypedTableSchema as
            ''' a string. Renaming that method without changing the attribute breaks XML
            ''' serialization of this table when the serializer asks for its schema.
            ''' </summary>
            Private columncode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each private field backs the read-only property of the same name with a Column
            ''' suffix. Case and underscores are kept exactly as given, for example columncode for
            ''' codeColumn and columnsource_of_funds. The fields are private, so outside this class
            ''' a column is reachable only through its property or by name through Columns.
            ''' </summary>
            Private columnAnnualIncm As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' OthIncmDes and OthIncmAmt are a description and an amount held in two separate
            ''' columns. Each is read and written on its own, through its own property or by name,
            ''' so writing one leaves the other as it was.
            ''' </summary>
            Private columnOthIncmDes As Global.System.Data.DataColumn
            
            Private columnOthIncmAmt As Global.System.Data.DataColumn
            
            Private columnConstitutional As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DateIncorp and PlaceIncorp sit side by side here, but the order of field
            ''' declarations has no effect on the table. The order of the Columns collection comes
            ''' from the order in which columns are added to it, not from where these fields are
            ''' declared.
            ''' </summary>
            Private columnDateIncorp As Global.System.Data.DataColumn
            
            Private columnPlaceIncorp As Global.System.Data.DataColumn
            
            Private columnBizNature As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AuthCap, PaidupCap and RetainEarn each match a date field further down: AuthDate,
            ''' PaidupDate and RetainDate. That gives three value and date pairs stored as six
            ''' independent DataColumn fields.
            ''' </summary>
            Private columnAuthCap As Global.System.Data.DataColumn
            
            Private columnPaidupCap As Global.System.Data.DataColumn
            
            Private columnRetainEarn As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The three date fields follow the same order as the three amounts above them. Keep
            ''' that pairing when adding another figure, so that each amount can be found next to
            ''' its date.
            ''' </summary>
            Private columnAuthDate As Global.System.Data.DataColumn
            
            Private columnPaidupDate As Global.System.Data.DataColumn
            
            Private columnRetainDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The four ECOS fields share only a name prefix. Each is its own DataColumn with its
            ''' own property, and the common prefix gives them no shared behaviour or grouping
            ''' inside the table.
            ''' </summary>
            Private columnECOSID As Global.System.Data.DataColumn
            
            Private columnECOSLmtChk As Global.System.Data.DataColumn
            
            Private columnECOSShChk As Global.System.Data.DataColumn
            
            Private columnECOSTrd As Global.System.Data.DataColumn
            
            Private columnLiveQuote As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Active, Dormant, Defaulter, Bankruptcy, Other, StopPayment, Suspend, Legal and
            ''' SettleProposal are one column per flag rather than a single status column. As far as
            ''' these fields go, nothing makes them exclusive, so one row can hold values in several
            ''' of them at once.
            ''' </summary>
            Private columnActive As Global.System.Data.DataColumn
            
            Private columnDormant As Global.System.Data.DataColumn
            
            Private columnDefaulter As Global.System.Data.DataColumn
            
            Private columnBankruptcy As Global.System.Data.DataColumn
            
            Private columnOther As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' OtherDesc is a separate column next to Other. Clearing or changing Other in a row
            ''' leaves OtherDesc untouched, because the two values are stored independently.
            ''' </summary>
            Private columnOtherDesc As Global.System.Data.DataColumn
            
            Private columnStopPayment As Global.System.Data.DataColumn
            
            Private columnSuspend As Global.System.Data.DataColumn
            
            Private columnLegal As Global.System.Data.DataColumn
            
            Private columnSettleProposal As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RiskStatus here and RiskProfile near the end of the list are two distinct columns.
            ''' Code that reads one does not see a value written to the other.
            ''' </summary>
            Private columnRiskStatus As Global.System.Data.DataColumn
            
            Private columnNetWorth As Global.System.Data.DataColumn
            
            Private columnMrktDepBill As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Related parties are held as four numbered name and code pairs in flat columns, from
            ''' RelName1 with RelCode1 through RelName4 with RelCode4. Adding a fifth pair means
            ''' another two fields and properties, with the suffix numbers kept in step.
            ''' </summary>
            Private columnRelName1 As Global.System.Data.DataColumn
            
            Private columnRelCode1 As Global.System.Data.DataColumn
            
            Private columnRelName2 As Global.System.Data.DataColumn
            
            Private columnRelCode2 As Global.System.Data.DataColumn
            
            Private columnRelName3 As Global.System.Data.DataColumn
            
            Private columnRelCode3 As Global.System.Data.DataColumn
            
            Private columnRelName4 As Global.System.Data.DataColumn
            
            Private columnRelCode4 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Bank details are three numbered pairs, BankCode1 with BankAcctNo1 through BankCode3
            ''' with BankAcctNo3. They share the suffixes 1 to 3 with BankTransferor1 to
            ''' BankTransferor3 further down. Adding or removing a slot means touching all three
            ''' families so the numbers stay aligned.
            ''' </summary>
            Private columnBankCode1 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo1 As Global.System.Data.DataColumn
            
            Private columnBankCode2 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo2 As Global.System.Data.DataColumn
            
            Private columnBankCode3 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo3 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The Fatca fields run from FatcaFrResidents to FatcaUSPortfolio, but NFTF sits among
            ''' them without the prefix. Code that gathers these columns by matching the name prefix
            ''' Fatca misses NFTF.
            ''' </summary>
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
            
            ''' <summary>
            ''' FatcaW8BEN, FatcaW8BENE and FatcaW9 differ only in their endings. FatcaW8BEN is a
            ''' leading part of FatcaW8BENE, so a lookup that matches on the start of a column name
            ''' finds both, while an exact name lookup finds only one.
            ''' </summary>
            Private columnFatcaW8BEN As Global.System.Data.DataColumn
            
            Private columnFatcaW8BENE As Global.System.Data.DataColumn
            
            Private columnFatcaW9 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' FatcaSignedDate and CRSSignedDate are separate columns. A signing date written under
            ''' one group is not reflected in the other.
            ''' </summary>
            Private columnFatcaSignedDate As Global.System.Data.DataColumn
            
            Private columnFatcaRptAcc As Global.System.Data.DataColumn
            
            Private columnNFTF As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' FatcaUSPortfolio comes after NFTF, so the Fatca-prefixed fields do not form one
            ''' unbroken run of declarations. Scanning by position instead of by name would need to
            ''' skip NFTF.
            ''' </summary>
            Private columnFatcaUSPortfolio As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BankTransferor1 to BankTransferor3 continue the numbering of the bank pairs above.
            ''' Keep the three families the same length.
            ''' </summary>
            Private columnBankTransferor1 As Global.System.Data.DataColumn
            
            Private columnBankTransferor2 As Global.System.Data.DataColumn
            
            Private columnBankTransferor3 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Reserve and ReserveDate form another value and date pair, laid out like the capital
            ''' fields near the top. They are again two independent columns.
            ''' </summary>
            Private columnReserve As Global.System.Data.DataColumn
            
            Private columnReserveDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SI here and SI_asset_dec near the end share a leading name. A prefix match on SI
            ''' finds both, while an exact lookup for SI returns only this column.
            ''' </summary>
            Private columnSI As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The CRSInd fields and the CRSCp fields below have the same shape: FrTaxResident,
            ''' Country and TIN columns for each. CRSIndClnt heads the Ind group and has no Cp
            ''' counterpart, so the two groups differ in length by one.
            ''' </summary>
            Private columnCRSIndClnt As Global.System.Data.DataColumn
            
            Private columnCRSIndFrTaxResident As Global.System.Data.DataColumn
            
            Private columnCRSIndCountry As Global.System.Data.DataColumn
            
            Private columnCRSIndTIN As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The CRSCp trio mirrors CRSIndFrTaxResident, CRSIndCountry and CRSIndTIN name for
            ''' name, except for the Ind and Cp part. Code that builds one name from the other by
            ''' swapping that part stays valid only while the endings match.
            ''' </summary>
            Private columnCRSCpFrTaxResident As Global.System.Data.DataColumn
            
            Private columnCRSCpCountry As Global.System.Data.DataColumn
            
            Private columnCRSCpTIN As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The CRS MFI, FFI, RFI and CFI GIIN fields and CRSExBO have Fatca counterparts with
            ''' the same endings. They are separate columns, so a value stored under one set is not
            ''' seen through the other.
            ''' </summary>
            Private columnCRSMFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSFFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSRFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSCFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSExBO As Global.System.Data.DataColumn
            
            Private columnCRSSignedDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CRSReasonRemark is a separate column next to CRSReason. This is the same layout as
            ''' source_of_funds with source_of_funds_remarks further down, where free text sits in
            ''' its own column beside the main value.
            ''' </summary>
            Private columnCRSReason As Global.System.Data.DataColumn
            
            Private columnCRSReasonRemark As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CRSRptAcct and FatcaRptAcc are matching fields of the two groups but are spelled
            ''' differently, Acct against Acc. Code that swaps only the prefix to get from one name
            ''' to the other produces a column name that does not exist here.
            ''' </summary>
            Private columnCRSRptAcct As Global.System.Data.DataColumn
            
            Private columnPEP As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' source_of_funds, source_of_funds_remarks, SI_asset_dec and OP_ip are the only fields
            ''' here that use underscores. A name-based lookup has to include the underscores
            ''' exactly as written, or it finds nothing.
            ''' </summary>
            Private columnsource_of_funds As Global.System.Data.DataColumn
            
            Private columnsource_of_funds_remarks As Global.System.Data.DataColumn
            
            Private columnRiskProfile As Global.System.Data.DataColumn
            
            Private columnIncProvRel As Global.System.Data.DataColumn
            
            Private columnEPFSS As Global.System.Data.DataColumn
            
            Private columnSI_asset_dec As Global.System.Data.DataColumn
            
            Private columnOP_ip As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table under the fixed name SELDALIX_MstClient2. This is the name
            ''' used when the table is matched against incoming DataSet or XML data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                ' The parameterless DataTable constructor runs first and leaves a table with no
                ' columns or rows. Everything this class sets up comes after this call.
                MyBase.New
                ' A DataSet matches tables by TableName when it merges another DataSet or reads
                ' XML. This string has to equal the table name carried by the incoming data. If
                ' the two differ, those rows land in a different table or are dropped instead of
                ' filling this one.
                Me.TableName = "SELDALIX_MstClient2"
                ' InitClass runs between BeginInit and EndInit, so its setup is treated as one
                ' initialization. EndInit then completes anything the table deferred while it was
                ' in that state. Calls made outside the pair are applied one at a time.
                Me.BeginInit
                ' Only this constructor calls InitClass. The constructor that takes a source table
                ' calls neither InitClass nor InitVars, and the deserialization constructor calls
                ' InitVars alone.
                Me.InitClass
                ' EndInit runs only after InitClass returns. If InitClass throws, the exception
                ' leaves the constructor before this line, EndInit is not reached, and the caller
                ' receives no table.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a shell that carries over only table-level settings from an existing table:
            ''' name, case sensitivity, locale, namespace, prefix and minimum capacity. No columns,
            ''' constraints or rows are copied. The source table must belong to a DataSet, because
            ''' each comparison below reads table.DataSet. A table without one makes the first
            ''' comparison throw a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor runs first and leaves the table with no columns or rows.
                ' The settings below are then laid over that empty table.
                MyBase.New
                ' The copy takes the source's name rather than the fixed SELDALIX_MstClient2, so it
                ' keeps whatever name the source table carried.
                Me.TableName = table.TableName
                ' CaseSensitive is assigned only when the source table overrides its DataSet. A
                ' DataTable that has never had CaseSensitive set follows its DataSet's value.
                ' Assigning it here unconditionally would pin the value on this table, so a later
                ' change on the DataSet would stop reaching it. An unchanged source therefore
                ' leaves this table following whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, in a DataSet whose CaseSensitive is False, a source table set
                    ' to True gives True here. A source table that matches its DataSet's False
                    ' skips this line and keeps this table's own default.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, not by reference. Two CultureInfo
                ' objects for the same culture therefore count as equal, and no override is
                ' copied. As with CaseSensitive, the locale is set only when it differs, so an
                ' unchanged table keeps taking the DataSet's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' For example, a source table set to fr-FR inside a DataSet on en-US compares
                    ' the names fr-FR and en-US. They differ, so the source table's Locale is
                    ' assigned to this table.
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule: it is copied only when the source table departs
                ' from its DataSet. XML written for an unchanged table keeps using the DataSet's
                ' namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' For example, a source table with namespace X in a DataSet with namespace Y
                    ' differs, so X is assigned here. When both hold the same string, this table
                    ' keeps following its DataSet.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever the DataSet holds.
                ' MinimumCapacity only sets how many rows space is reserved for up front. It is
                ' not an upper limit, and zero is a valid value.
                Me.Prefix = table.Prefix
                ' This constructor calls neither InitClass nor InitVars. On a table built this
                ' way, the Column properties return Nothing until something assigns the fields, so
                ' check for Nothing before indexing a row with one of them.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor, paired with the Serializable attribute on the class.
            ''' DataTable implements ISerializable, so the formatter looks for exactly this
            ''' signature when rebuilding a table. Changing its parameter types makes that lookup
            ''' fail at runtime rather than at compile time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base DataTable constructor restores the table from info and context before
                ' anything in this class touches it.
                MyBase.New(info, context)
                ' InitVars runs only after the base constructor has restored the table from info.
                ' InitClass is not called on this path. Moving InitVars ahead of the base call is
                ' not possible in Visual Basic anyway, since MyBase.New must come first.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every Column property returns the field as it stands, with no check or copy.
            ''' Repeated calls give the same DataColumn object, so it can serve as a key for
            ''' row(column) access or be compared with e.Column in column-change handlers. Before
            ''' the field is assigned it returns Nothing. The DebuggerNonUserCode attribute makes
            ''' the debugger step over these accessors when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncode
                End Get
            End Property
            
            ''' <summary>
            ''' For example, row(tbl.AnnualIncmColumn) reads this column's value in that row.
            ''' Passing the column from a second instance of this table raises ArgumentException
            ''' instead, because a DataRow accepts only columns that belong to its own table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AnnualIncmColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAnnualIncm
                End Get
            End Property
            
            ''' <summary>
            ''' The property returns the live column, not a copy. Setting MaxLength, AllowDBNull or
            ''' DefaultValue on what it returns therefore changes the rule for every row of this
            ''' table and for every other caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OthIncmDesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthIncmDes
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OthIncmAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthIncmAmt
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is removed from Columns, the field still holds it and the property
            ''' keeps returning it. The removed column's Table becomes Nothing, so using it as a row
            ''' key afterwards throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ConstitutionalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnConstitutional
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ColumnName on the returned column renames it in the table.
            ''' Columns("DateIncorp") then returns Nothing, while access through this property still
            ''' works, because the field holds the object rather than the name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DateIncorpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDateIncorp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PlaceIncorpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPlaceIncorp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BizNatureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBizNature
                End Get
            End Property
            
            ''' <summary>
            ''' The property is read-only only in the sense that the field cannot be replaced from
            ''' outside. Setting Expression on the returned column turns it into a computed column
            ''' for all rows, after which writing a value to it in a row throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AuthCapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuthCap
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaidupCapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaidupCap
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RetainEarnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRetainEarn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AuthDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuthDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaidupDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaidupDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RetainDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRetainDate
                End Get
            End Property
            
            ''' <summary>
            ''' Row indexing can use the DataColumn object, but a Select filter or DataView
            ''' RowFilter is a string. Those expressions must spell this column's ColumnName, and
            ''' they do not follow a rename the way the property does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ECOSIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ECOSLmtChkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSLmtChk
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ECOSShChkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSShChk
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ECOSTrdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSTrd
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LiveQuoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLiveQuote
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging or ColumnChanged handler, e.Column compared by reference with
            ''' ActiveColumn shows which flag changed. A column with the same name taken from
            ''' another instance of this table does not compare equal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DormantColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDormant
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaulterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaulter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankruptcyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankruptcy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOther
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OtherDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StopPaymentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStopPayment
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SuspendColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSuspend
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LegalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLegal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SettleProposalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleProposal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RiskStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRiskStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property NetWorthColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetWorth
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MrktDepBillColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMrktDepBill
                End Get
            End Property
            
            ''' <summary>
            ''' The eight Rel properties have no indexed form. Choosing pair n at runtime means a
            ''' Select Case over RelName1Column to RelName4Column, or building a name such as
            ''' "RelName" &amp; n and looking it up in Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelName1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelName2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelName3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelCode3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelName4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RelCode4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode4
                End Get
            End Property
            
            ''' <summary>
            ''' For example, for slot 2, "BankCode" &amp; 2 and "BankAcctNo" &amp; 2 give BankCode2
            ''' and BankAcctNo2. Those lookups reach the same columns as BankCode2Column and
            ''' BankAcctNo2Column only if the column names follow the field names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankAcctNo1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankAcctNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankCode3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankAcctNo3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrResidentsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrResidents
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrPOBirthColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBirth
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrPOBoxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBox
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaPAGrantFrAddrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaPAGrantFrAddr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFrTelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaTINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaTIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaNFFEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaNFFE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaPFFIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaPFFI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaMFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaMFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaFFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaRFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaRFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaCFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaCFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaExBOColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaExBO
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaW8BENColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BEN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaW8BENEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BENE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaW9Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW9
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaSignedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaSignedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaRptAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaRptAcc
                End Get
            End Property
            
            ''' <summary>
            ''' NFTFColumn sits among the Fatca properties but lacks their prefix. Member lists
            ''' sorted or filtered by name place it apart from them, and code that walks the Fatca
            ''' properties by name skips it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property NFTFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNFTF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FatcaUSPortfolioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaUSPortfolio
                End Get
            End Property
            
            ''' <summary>
            ''' BankTransferor1Column through BankTransferor3Column line up by number with
            ''' BankCode1Column to BankCode3Column and BankAcctNo1Column to BankAcctNo3Column. Code
            ''' that reads one bank slot should use the same suffix across all three properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankTransferor1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankTransferor2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankTransferor3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReserveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReserve
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReserveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReserveDate
                End Get
            End Property
            
            ''' <summary>
            ''' Columns("si") finds this column when no column is named exactly si, because name
            ''' lookup in a DataColumnCollection falls back to a case-insensitive match. Going
            ''' through SIColumn avoids that name lookup entirely.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CRSIndClntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndClnt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CRSIndFrTaxResidentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndFrTaxResident
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other Column properties, this returns whatever the field holds when it is
            ''' read. Code that caches the result keeps the same object even if the column is later
            ''' removed from or renamed in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CRSIndCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndCountry
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
