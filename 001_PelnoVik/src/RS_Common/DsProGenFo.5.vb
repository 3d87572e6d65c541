' Defines a strongly typed DataTable, nested in the DsProGenFo DataSet, that keeps one DataColumn
' reference per client field, from code through OP_ip, and exposes those references through
' read-only properties so callers can index rows by column object instead of by string name.
' Inheriting TypedTableBase(Of SELDALIX_MstClient2Row) lets the table be enumerated as typed rows.
' The public constructor names the table and runs InitClass between BeginInit and EndInit. The
' Friend constructor copies only table-level settings from an existing table. The protected
' constructor rebuilds the table from serialized state and then calls InitVars. The column fields
' are the only state the properties read, and a property returns Nothing until its field has been
' assigned.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_MstClient2DataTable
        Inherits TypedTableBase(Of SELDALIX_MstClient2Row)
        
        ''' <summary>
        ''' Holds the DataColumn that codeColumn returns. Passing that object to a DataRow indexer,
        ''' as in row(tbl.codeColumn), reads the cell without the by-name lookup that row("code")
        ''' performs.
        ''' </summary>
        Private columncode As DataColumn
        
        ''' <summary>
        ''' The order these fields are declared in does not set the table's column order. DataTable
        ''' orders its columns by the sequence of Columns.Add calls, so moving a field here changes
        ''' nothing at run time.
        ''' </summary>
        Private columnAnnualIncm As DataColumn
        
        Private columnOthIncmDes As DataColumn
        
        Private columnOthIncmAmt As DataColumn
        
        Private columnConstitutional As DataColumn
        
        ''' <summary>
        ''' DateIncorp and PlaceIncorp sit next to each other. As with every field here, the
        ''' DataColumn's DataType is not visible from the declaration, so check the column before
        ''' converting its cells.
        ''' </summary>
        Private columnDateIncorp As DataColumn
        
        Private columnPlaceIncorp As DataColumn
        
        Private columnBizNature As DataColumn
        
        ''' <summary>
        ''' AuthCap, PaidupCap and RetainEarn come first, and AuthDate, PaidupDate and RetainDate
        ''' follow in the same order. Keep both runs in step when adding a similar pair so the
        ''' properties below stay easy to match.
        ''' </summary>
        Private columnAuthCap As DataColumn
        
        Private columnPaidupCap As DataColumn
        
        Private columnRetainEarn As DataColumn
        
        Private columnAuthDate As DataColumn
        
        Private columnPaidupDate As DataColumn
        
        Private columnRetainDate As DataColumn
        
        ''' <summary>
        ''' ECOSID, ECOSLmtChk, ECOSShChk and ECOSTrd share the ECOS prefix and are declared
        ''' together, so a search on that prefix finds all four fields and their four properties.
        ''' </summary>
        Private columnECOSID As DataColumn
        
        Private columnECOSLmtChk As DataColumn
        
        Private columnECOSShChk As DataColumn
        
        Private columnECOSTrd As DataColumn
        
        Private columnLiveQuote As DataColumn
        
        ''' <summary>
        ''' Active through SettleProposal form one run of status-named fields. OtherDesc is the only
        ''' Desc field in that run and sits directly after Other.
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
        ''' RiskStatus and the later RiskProfile are separate columns. Code that reads one never
        ''' sees the other's value.
        ''' </summary>
        Private columnRiskStatus As DataColumn
        
        Private columnNetWorth As DataColumn
        
        Private columnMrktDepBill As DataColumn
        
        ''' <summary>
        ''' RelName and RelCode come in numbered pairs 1 to 4, name first and then code. A fifth
        ''' pair would need two new fields, two properties and two columns added to the table.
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
        ''' BankCode and BankAcctNo come in pairs numbered 1 to 3. BankTransferor1 to
        ''' BankTransferor3 carry the same numbers but are declared further down, after
        ''' FatcaUSPortfolio, not beside these pairs.
        ''' </summary>
        Private columnBankCode1 As DataColumn
        
        Private columnBankAcctNo1 As DataColumn
        
        Private columnBankCode2 As DataColumn
        
        Private columnBankAcctNo2 As DataColumn
        
        Private columnBankCode3 As DataColumn
        
        Private columnBankAcctNo3 As DataColumn
        
        ''' <summary>
        ''' Starts the run of fields prefixed Fatca. NFTF, declared between FatcaRptAcc and
        ''' FatcaUSPortfolio, lacks the prefix, so a search on Fatca alone skips it.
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
        
        ''' <summary>
        ''' FatcaMFIGIIN, FatcaFFIGIIN, FatcaRFIGIIN and FatcaCFIGIIN differ by one letter before
        ''' GIIN. CRSMFIGIIN through CRSCFIGIIN further down reuse the same four letters but are
        ''' independent columns.
        ''' </summary>
        Private columnFatcaMFIGIIN As DataColumn
        
        Private columnFatcaFFIGIIN As DataColumn
        
        Private columnFatcaRFIGIIN As DataColumn
        
        Private columnFatcaCFIGIIN As DataColumn
        
        ''' <summary>
        ''' FatcaExBO has the CRS counterpart CRSExBO. FatcaSignedDate and FatcaRptAcc match
        ''' CRSSignedDate and CRSRptAcct by name, but RptAcc and RptAcct are spelled differently, so
        ''' a search for one spelling misses the other.
        ''' </summary>
        Private columnFatcaExBO As DataColumn
        
        ''' <summary>
        ''' FatcaW8BEN and FatcaW8BENE differ only by the trailing E. A slip between them binds the
        ''' wrong column without any error.
        ''' </summary>
        Private columnFatcaW8BEN As DataColumn
        
        Private columnFatcaW8BENE As DataColumn
        
        Private columnFatcaW9 As DataColumn
        
        Private columnFatcaSignedDate As DataColumn
        
        Private columnFatcaRptAcc As DataColumn
        
        Private columnNFTF As DataColumn
        
        Private columnFatcaUSPortfolio As DataColumn
        
        Private columnBankTransferor1 As DataColumn
        
        Private columnBankTransferor2 As DataColumn
        
        Private columnBankTransferor3 As DataColumn
        
        ''' <summary>
        ''' Reserve and ReserveDate form an amount-and-date style pair like the capital fields
        ''' above.
        ''' </summary>
        Private columnReserve As DataColumn
        
        Private columnReserveDate As DataColumn
        
        ''' <summary>
        ''' SI and the later SI_asset_dec are distinct fields. Property names follow field names
        ''' exactly, so SIColumn returns columnSI and SI_asset_decColumn would keep the underscores.
        ''' </summary>
        Private columnSI As DataColumn
        
        ''' <summary>
        ''' The CRS fields split into an Ind set (Clnt, FrTaxResident, Country, TIN) and a Cp set
        ''' (FrTaxResident, Country, TIN). Three suffixes are shared, which makes CRSIndCountry and
        ''' CRSCpCountry easy to confuse.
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
        
        ''' <summary>
        ''' source_of_funds and source_of_funds_remarks keep lowercase and underscores in the field
        ''' names, unlike the PascalCase fields around them. Any property for them carries the same
        ''' spelling.
        ''' </summary>
        Private columnsource_of_funds As DataColumn
        
        Private columnsource_of_funds_remarks As DataColumn
        
        Private columnRiskProfile As DataColumn
        
        Private columnIncProvRel As DataColumn
        
        Private columnEPFSS As DataColumn
        
        Private columnSI_asset_dec As DataColumn
        
        ''' <summary>
        ''' Last column field. Like all the others it is a plain reference, so it has no effect
        ''' until a column is assigned to it and a property exposes it.
        ''' </summary>
        Private columnOP_ip As DataColumn
        
        ''' <summary>
        ''' Parameterless constructor that fixes the table name SELDALIX_MstClient2. Lookups such as
        ''' DataSet.Tables("SELDALIX_MstClient2") and the element names written by WriteXml depend
        ''' on that exact string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor leaves an empty table with no columns; the steps below give it
            ' its name and schema.
            MyBase.New
            ' Renaming this string changes the table's identity in its DataSet and in written XML.
            ' XML saved under the old name then no longer matches this table when read back.
            Me.TableName = "SELDALIX_MstClient2"
            ' BeginInit puts the table into initializing state, which defers parts of setup such
            ' as constraint and expression checks until EndInit. This lets InitClass add members
            ' in any order.
            Me.BeginInit
            ' InitClass runs only while the table is in initializing state, between BeginInit and
            ' EndInit.
            Me.InitClass
            ' EndInit must follow InitClass. It completes the deferred setup, and without it the
            ' table would stay in initializing state.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table from another table's table-level settings only. Columns, rows,
        ''' constraints and the column fields are not copied here, so the column properties return
        ''' Nothing after this constructor unless something assigns them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' The source table's name replaces any default, so the new table is known by the same
            ' name as the table it was built from.
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source must belong to a DataSet; a
            ' standalone table throws NullReferenceException here. CaseSensitive is copied only
            ' when the source overrides its DataSet. For example, source True with DataSet False
            ' sets True, while source False with DataSet False copies nothing and leaves the value
            ' to inherit.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by ToString, which gives the culture name. A source table on
            ' "fr-FR" inside an "en-US" DataSet copies fr-FR, while equal names leave Locale to
            ' inherit from whatever DataSet the new table joins.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule. A namespace equal to the DataSet's is not copied,
            ' so the new table takes its namespace from the DataSet it is later added to.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, without the DataSet comparison used for the three
            ' settings above.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is only a starting size for row storage. It does not cap the number
            ' of rows the table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor reached through ISerializable when a serialized table is
        ''' rebuilt. It is Protected, so ordinary callers cannot use it but the serializer and
        ''' derived types can.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table's schema and data from info. Private fields
            ' declared in this class, such as the column references, are not part of that restored
            ' state.
            MyBase.New(info, context)
            ' InitVars runs after the base call because the restored columns exist only once
            ' MyBase.New returns. Without this call the column fields stay Nothing, and so does
            ' every column property below.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each property below is read-only and returns its field as is. Callers cannot swap the
        ''' column object, but they can still change its settings such as Caption or AllowDBNull,
        ''' and that change affects every user of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codeColumn() As DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        ''' <summary>
        ''' There is no null check here. If columnAnnualIncm was never assigned, this returns
        ''' Nothing, and the exception surfaces later, when a DataRow indexer receives Nothing as
        ''' its column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnnualIncmColumn() As DataColumn
            Get
                Return Me.columnAnnualIncm
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthIncmDesColumn() As DataColumn
            Get
                Return Me.columnOthIncmDes
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthIncmAmtColumn() As DataColumn
            Get
                Return Me.columnOthIncmAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ConstitutionalColumn() As DataColumn
            Get
                Return Me.columnConstitutional
            End Get
        End Property
        
        ''' <summary>
        ''' A cell read through this column is DBNull.Value, not Nothing, when the row holds no
        ''' value. Test row.IsNull(tbl.DateIncorpColumn) before casting the cell to a date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateIncorpColumn() As DataColumn
            Get
                Return Me.columnDateIncorp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlaceIncorpColumn() As DataColumn
            Get
                Return Me.columnPlaceIncorp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BizNatureColumn() As DataColumn
            Get
                Return Me.columnBizNature
            End Get
        End Property
        
        ''' <summary>
        ''' For aggregates, pass the column's name rather than the object, as in tbl.Compute("Sum("
        ''' &amp; tbl.AuthCapColumn.ColumnName &amp; ")", ""). Sum skips DBNull cells, so rows with
        ''' no value add nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthCapColumn() As DataColumn
            Get
                Return Me.columnAuthCap
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidupCapColumn() As DataColumn
            Get
                Return Me.columnPaidupCap
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RetainEarnColumn() As DataColumn
            Get
                Return Me.columnRetainEarn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthDateColumn() As DataColumn
            Get
                Return Me.columnAuthDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidupDateColumn() As DataColumn
            Get
                Return Me.columnPaidupDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RetainDateColumn() As DataColumn
            Get
                Return Me.columnRetainDate
            End Get
        End Property
        
        ''' <summary>
        ''' Properties follow the fields' declaration order one for one, so each ECOS property sits
        ''' at the same position as its field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECOSIDColumn() As DataColumn
            Get
                Return Me.columnECOSID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECOSLmtChkColumn() As DataColumn
            Get
                Return Me.columnECOSLmtChk
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECOSShChkColumn() As DataColumn
            Get
                Return Me.columnECOSShChk
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECOSTrdColumn() As DataColumn
            Get
                Return Me.columnECOSTrd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LiveQuoteColumn() As DataColumn
            Get
                Return Me.columnLiveQuote
            End Get
        End Property
        
        ''' <summary>
        ''' Flag-like cells read through this column may be DBNull.Value. CBool or CInt on DBNull
        ''' throws InvalidCastException, so check IsNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DormantColumn() As DataColumn
            Get
                Return Me.columnDormant
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaulterColumn() As DataColumn
            Get
                Return Me.columnDefaulter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankruptcyColumn() As DataColumn
            Get
                Return Me.columnBankruptcy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherDescColumn() As DataColumn
            Get
                Return Me.columnOtherDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopPaymentColumn() As DataColumn
            Get
                Return Me.columnStopPayment
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuspendColumn() As DataColumn
            Get
                Return Me.columnSuspend
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LegalColumn() As DataColumn
            Get
                Return Me.columnLegal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleProposalColumn() As DataColumn
            Get
                Return Me.columnSettleProposal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RiskStatusColumn() As DataColumn
            Get
                Return Me.columnRiskStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetWorthColumn() As DataColumn
            Get
                Return Me.columnNetWorth
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MrktDepBillColumn() As DataColumn
            Get
                Return Me.columnMrktDepBill
            End Get
        End Property
        
        ''' <summary>
        ''' The numbered properties map one to one: RelName1Column returns columnRelName1, and so on
        ''' up to RelCode4Column returning columnRelCode4. A mismatched digit would bind callers to
        ''' the wrong slot with no error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelName1Column() As DataColumn
            Get
                Return Me.columnRelName1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelCode1Column() As DataColumn
            Get
                Return Me.columnRelCode1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelName2Column() As DataColumn
            Get
                Return Me.columnRelName2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelCode2Column() As DataColumn
            Get
                Return Me.columnRelCode2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelName3Column() As DataColumn
            Get
                Return Me.columnRelName3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelCode3Column() As DataColumn
            Get
                Return Me.columnRelCode3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelName4Column() As DataColumn
            Get
                Return Me.columnRelName4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelCode4Column() As DataColumn
            Get
                Return Me.columnRelCode4
            End Get
        End Property
        
        ''' <summary>
        ''' BankCode1Column through BankAcctNo3Column follow the same numbered mapping, with 1 to 3
        ''' instead of 1 to 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankCode1Column() As DataColumn
            Get
                Return Me.columnBankCode1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAcctNo1Column() As DataColumn
            Get
                Return Me.columnBankAcctNo1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankCode2Column() As DataColumn
            Get
                Return Me.columnBankCode2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAcctNo2Column() As DataColumn
            Get
                Return Me.columnBankAcctNo2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankCode3Column() As DataColumn
            Get
                Return Me.columnBankCode3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAcctNo3Column() As DataColumn
            Get
                Return Me.columnBankAcctNo3
            End Get
        End Property
        
        ''' <summary>
        ''' For row filters, use tbl.FatcaFrResidentsColumn.ColumnName instead of a string literal,
        ''' so the filter follows the column's actual name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrResidentsColumn() As DataColumn
            Get
                Return Me.columnFatcaFrResidents
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrAddressColumn() As DataColumn
            Get
                Return Me.columnFatcaFrAddress
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrPOBirthColumn() As DataColumn
            Get
                Return Me.columnFatcaFrPOBirth
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrPOBoxColumn() As DataColumn
            Get
                Return Me.columnFatcaFrPOBox
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaPAGrantFrAddrColumn() As DataColumn
            Get
                Return Me.columnFatcaPAGrantFrAddr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrAccountColumn() As DataColumn
            Get
                Return Me.columnFatcaFrAccount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFrTelColumn() As DataColumn
            Get
                Return Me.columnFatcaFrTel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaTINColumn() As DataColumn
            Get
                Return Me.columnFatcaTIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaNFFEColumn() As DataColumn
            Get
                Return Me.columnFatcaNFFE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaPFFIColumn() As DataColumn
            Get
                Return Me.columnFatcaPFFI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaMFIGIINColumn() As DataColumn
            Get
                Return Me.columnFatcaMFIGIIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaFFIGIINColumn() As DataColumn
            Get
                Return Me.columnFatcaFFIGIIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaRFIGIINColumn() As DataColumn
            Get
                Return Me.columnFatcaRFIGIIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaCFIGIINColumn() As DataColumn
            Get
                Return Me.columnFatcaCFIGIIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaExBOColumn() As DataColumn
            Get
                Return Me.columnFatcaExBO
            End Get
        End Property
        
        ''' <summary>
        ''' This returns columnFatcaW8BEN, not columnFatcaW8BENE. The next property differs from
        ''' this one by a single letter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaW8BENColumn() As DataColumn
            Get
                Return Me.columnFatcaW8BEN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaW8BENEColumn() As DataColumn
            Get
                Return Me.columnFatcaW8BENE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaW9Column() As DataColumn
            Get
                Return Me.columnFatcaW9
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaSignedDateColumn() As DataColumn
            Get
                Return Me.columnFatcaSignedDate
            End Get
        End Property
        
        ''' <summary>
        ''' The name uses RptAcc, while the CRS counterpart field uses RptAcct. Searches across both
        ''' blocks need both spellings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaRptAccColumn() As DataColumn
            Get
                Return Me.columnFatcaRptAcc
            End Get
        End Property
        
        ''' <summary>
        ''' NFTFColumn has no Fatca prefix even though it sits inside the Fatca run of properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NFTFColumn() As DataColumn
            Get
                Return Me.columnNFTF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FatcaUSPortfolioColumn() As DataColumn
            Get
                Return Me.columnFatcaUSPortfolio
            End Get
        End Property
        
        ''' <summary>
        ''' BankTransferor1Column to BankTransferor3Column share their numbering with the BankCode
        ''' and BankAcctNo properties but are declared separately, further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankTransferor1Column() As DataColumn
            Get
                Return Me.columnBankTransferor1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankTransferor2Column() As DataColumn
            Get
                Return Me.columnBankTransferor2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankTransferor3Column() As DataColumn
            Get
                Return Me.columnBankTransferor3
            End Get
        End Property
        
        ''' <summary>
        ''' ReserveColumn and ReserveDateColumn are read the same way as the capital properties.
        ''' Check both for DBNull when a row stores only one of the pair.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReserveColumn() As DataColumn
            Get
                Return Me.columnReserve
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReserveDateColumn() As DataColumn
            Get
                Return Me.columnReserveDate
            End Get
        End Property
        
        ''' <summary>
        ''' SIColumn returns columnSI only. SI_asset_dec is a separate field, and nothing here links
        ''' the two columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIColumn() As DataColumn
            Get
                Return Me.columnSI
            End Get
        End Property
        
        ''' <summary>
        ''' Start of the CRS Ind properties. These mirror the Ind fields, and the Cp fields declared
        ''' after them are a separate set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSIndClntColumn() As DataColumn
            Get
                Return Me.columnCRSIndClnt
            End Get
        End Property
        
        ''' <summary>
        ''' CRSIndFrTaxResident and CRSCpFrTaxResident share a suffix but are distinct fields, so
        ''' pick the Ind or Cp property deliberately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSIndFrTaxResidentColumn() As DataColumn
            Get
                Return Me.columnCRSIndFrTaxResident
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRSIndCountryColumn() As DataColumn
            Get
                ' Like every getter here, this returns Nothing when the field is unassigned. The
                ' failure then appears in the caller's row access, not in this property.
                Return Me.columnCRSIndCountry
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
