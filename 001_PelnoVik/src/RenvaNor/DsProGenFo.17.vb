' Defines the typed table for SELDALIX_MstClient2, nested inside the DsProGenFo DataSet class. It
' holds one private DataColumn field per column and a read-only property that returns each field,
' plus four row events that share one handler type. The public constructor names the table and
' runs InitClass between BeginInit and EndInit. The Friend constructor copies a name and a few
' settings from another DataTable, and the serialization constructor restores state through the
' base class before calling InitVars. Because the class derives from TypedTableBase(Of
' SELDALIX_MstClient2Row), a For Each over the table or a LINQ query yields SELDALIX_MstClient2Row
' values, not plain DataRow.
Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstClient2DataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClient2Row)
            
            ''' <summary>
            ''' This is the typed form of the SELDALIX_MstClient2 table. Each column has one private
            ''' field here and one read-only ...Column property below that returns it. The field
            ''' declarations assign nothing; they hold Nothing until something sets them. The class
            ''' is marked Serializable, and its XmlSchemaProvider attribute names
            ''' "GetTypedTableSchema" as a string. XmlSerializer and WCF look up a static method
            ''' with exactly that name to get the schema, so renaming that method without changing
            ''' the string breaks schema export.
            ''' </summary>
            Private columncode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The income fields come as a set: AnnualIncm, then a description and an amount for
            ''' other income. Each is its own DataColumn and nothing in this class links them, so
            ''' code that fills OthIncmAmt has to keep OthIncmDes consistent itself.
            ''' </summary>
            Private columnAnnualIncm As Global.System.Data.DataColumn
            
            Private columnOthIncmDes As Global.System.Data.DataColumn
            
            Private columnOthIncmAmt As Global.System.Data.DataColumn
            
            Private columnConstitutional As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DateIncorp and PlaceIncorp are independent columns. Nothing here requires both, so a
            ''' row may hold a value in one and not the other.
            ''' </summary>
            Private columnDateIncorp As Global.System.Data.DataColumn
            
            Private columnPlaceIncorp As Global.System.Data.DataColumn
            
            Private columnBizNature As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The next six fields come in two runs of three: AuthCap, PaidupCap and RetainEarn,
            ''' then AuthDate, PaidupDate and RetainDate in the same order. The names match by
            ''' position only. No code in this class links a value to its date, so updating one
            ''' leaves the other as it was.
            ''' </summary>
            Private columnAuthCap As Global.System.Data.DataColumn
            
            Private columnPaidupCap As Global.System.Data.DataColumn
            
            Private columnRetainEarn As Global.System.Data.DataColumn
            
            Private columnAuthDate As Global.System.Data.DataColumn
            
            Private columnPaidupDate As Global.System.Data.DataColumn
            
            Private columnRetainDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Four fields share the ECOS prefix. They are separate columns with separate
            ''' properties, so code that treats them as one group must name all four.
            ''' </summary>
            Private columnECOSID As Global.System.Data.DataColumn
            
            Private columnECOSLmtChk As Global.System.Data.DataColumn
            
            Private columnECOSShChk As Global.System.Data.DataColumn
            
            Private columnECOSTrd As Global.System.Data.DataColumn
            
            Private columnLiveQuote As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Active through SettleProposal are declared as one run of separate fields. No shown
            ''' code checks any combination of them, so a row can, for example, carry values in both
            ''' Active and Dormant at once. Any rule between these fields has to live in the code
            ''' that writes rows.
            ''' </summary>
            Private columnActive As Global.System.Data.DataColumn
            
            Private columnDormant As Global.System.Data.DataColumn
            
            Private columnDefaulter As Global.System.Data.DataColumn
            
            Private columnBankruptcy As Global.System.Data.DataColumn
            
            Private columnOther As Global.System.Data.DataColumn
            
            Private columnOtherDesc As Global.System.Data.DataColumn
            
            Private columnStopPayment As Global.System.Data.DataColumn
            
            Private columnSuspend As Global.System.Data.DataColumn
            
            Private columnLegal As Global.System.Data.DataColumn
            
            Private columnSettleProposal As Global.System.Data.DataColumn
            
            Private columnRiskStatus As Global.System.Data.DataColumn
            
            Private columnNetWorth As Global.System.Data.DataColumn
            
            Private columnMrktDepBill As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RelName and RelCode come in numbered pairs, 1 to 4. They are four fixed slots, not a
            ''' collection. Adding a fifth pair needs a new field, a new property and whatever code
            ''' assigns the field.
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
            ''' BankCode and BankAcctNo follow the same fixed-slot pattern with three pairs. The
            ''' BankTransferor1 to 3 fields further down reuse the digits 1 to 3, but they match
            ''' these pairs by name only.
            ''' </summary>
            Private columnBankCode1 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo1 As Global.System.Data.DataColumn
            
            Private columnBankCode2 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo2 As Global.System.Data.DataColumn
            
            Private columnBankCode3 As Global.System.Data.DataColumn
            
            Private columnBankAcctNo3 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The Fatca fields run from here to FatcaUSPortfolio. NFTF is declared between
            ''' FatcaRptAcc and FatcaUSPortfolio even though it lacks the prefix.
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
            
            Private columnFatcaW8BEN As Global.System.Data.DataColumn
            
            Private columnFatcaW8BENE As Global.System.Data.DataColumn
            
            Private columnFatcaW9 As Global.System.Data.DataColumn
            
            Private columnFatcaSignedDate As Global.System.Data.DataColumn
            
            Private columnFatcaRptAcc As Global.System.Data.DataColumn
            
            Private columnNFTF As Global.System.Data.DataColumn
            
            Private columnFatcaUSPortfolio As Global.System.Data.DataColumn
            
            Private columnBankTransferor1 As Global.System.Data.DataColumn
            
            Private columnBankTransferor2 As Global.System.Data.DataColumn
            
            Private columnBankTransferor3 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Reserve and ReserveDate repeat the value-then-date naming of AuthCap and AuthDate,
            ''' again with no link between them in code.
            ''' </summary>
            Private columnReserve As Global.System.Data.DataColumn
            
            Private columnReserveDate As Global.System.Data.DataColumn
            
            Private columnSI As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The CRS fields split into an Ind run (CRSIndClnt to CRSIndTIN) and a Cp run
            ''' (CRSCpFrTaxResident to CRSCpTIN), each with its own country and TIN field. After
            ''' them come CRS fields that have neither infix.
            ''' </summary>
            Private columnCRSIndClnt As Global.System.Data.DataColumn
            
            Private columnCRSIndFrTaxResident As Global.System.Data.DataColumn
            
            Private columnCRSIndCountry As Global.System.Data.DataColumn
            
            Private columnCRSIndTIN As Global.System.Data.DataColumn
            
            Private columnCRSCpFrTaxResident As Global.System.Data.DataColumn
            
            Private columnCRSCpCountry As Global.System.Data.DataColumn
            
            Private columnCRSCpTIN As Global.System.Data.DataColumn
            
            Private columnCRSMFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSFFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSRFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSCFIGIIN As Global.System.Data.DataColumn
            
            Private columnCRSExBO As Global.System.Data.DataColumn
            
            Private columnCRSSignedDate As Global.System.Data.DataColumn
            
            Private columnCRSReason As Global.System.Data.DataColumn
            
            Private columnCRSReasonRemark As Global.System.Data.DataColumn
            
            Private columnCRSRptAcct As Global.System.Data.DataColumn
            
            Private columnPEP As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' source_of_funds and source_of_funds_remarks use lower case and underscores, unlike
            ''' their neighbours. VB ignores case in identifiers but not underscores, so a reference
            ''' spelled SourceOfFunds will not compile.
            ''' </summary>
            Private columnsource_of_funds As Global.System.Data.DataColumn
            
            Private columnsource_of_funds_remarks As Global.System.Data.DataColumn
            
            Private columnRiskProfile As Global.System.Data.DataColumn
            
            Private columnIncProvRel As Global.System.Data.DataColumn
            
            Private columnEPFSS As Global.System.Data.DataColumn
            
            Private columnSI_asset_dec As Global.System.Data.DataColumn
            
            Private columnOP_ip As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' All four row events use the same SELDALIX_MstClient2RowChangeEventHandler type. One
            ''' method can therefore handle any of them, for example to log both the changing and
            ''' the deleting notices.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanging As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' Handlers attach with AddHandler table.SELDALIX_MstClient2RowChanged, AddressOf
            ''' handler, or through WithEvents and Handles. With no handler attached, a VB
            ''' RaiseEvent on the event does nothing, so a table with no subscribers needs no
            ''' checks.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowChanged As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' Deleting and Deleted are separate events, so a handler can be attached to one notice
            ''' without the other. A handler attached to both runs once for each of them that is
            ''' raised.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleting As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' Calling AddHandler twice with the same handler adds it twice, and it then runs twice
            ''' per raise. One RemoveHandler takes away only one of the two copies.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_MstClient2RowDeleted As SELDALIX_MstClient2RowChangeEventHandler
            
            ''' <summary>
            ''' This public constructor always names the table "SELDALIX_MstClient2", whatever
            ''' DataSet it later joins. DebuggerNonUserCode makes the debugger step over this and
            ''' the other marked members when Just My Code is on, so breakpoints set inside them are
            ''' skipped in that mode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' VB requires the base constructor call to be the first statement, so the
                ' TypedTableBase state exists before any property of this table is set.
                MyBase.New
                ' The name is assigned before BeginInit, so it is already in place while InitClass
                ' runs.
                Me.TableName = "SELDALIX_MstClient2"
                ' BeginInit opens an initialization block on the DataTable, and the matching
                ' EndInit two lines down closes it.
                Me.BeginInit
                ' InitClass runs only in this constructor. Neither the Friend constructor nor the
                ' serialization constructor calls it.
                Me.InitClass
                ' No Try/Finally surrounds these three calls. If InitClass throws, EndInit is
                ' skipped and the exception leaves New, so the caller receives no table rather
                ' than a half-initialized one.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a table that copies the name and a few settings from another DataTable, which
            ''' may be of any type, not only this one. Its own code adds no rows or columns and
            ''' calls neither InitClass nor InitVars. Because it is Friend, only code in the same
            ''' assembly can call it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Nothing is read from the argument until the next statement. A Nothing argument
                ' therefore throws NullReferenceException there, when TableName is read.
                MyBase.New
                ' The name is copied from the source table rather than set to
                ' "SELDALIX_MstClient2". A shell made this way therefore keeps whatever name the
                ' source had.
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because this line reads
                ' table.DataSet.CaseSensitive. A standalone table throws NullReferenceException
                ' here, after only the name has been copied. The value is copied only when it
                ' differs. For example, with the DataSet False and the table True, True is copied.
                ' With both False nothing is set, and the new table keeps following whatever
                ' DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by ToString, which for a CultureInfo returns its name. A
                ' table on "fr-FR" inside a DataSet on "en-US" gets fr-FR copied. Two objects with
                ' the same name count as equal, even if their other settings differ.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' VB string comparison treats Nothing and "" as equal. A source table whose
                ' Namespace is Nothing, in a DataSet whose Namespace is "", is therefore not
                ' copied.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, even when they equal the
                ' values the new table already has.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sizes the initial row storage. A source value of 50
                ' reserves room for 50 rows but does not cap how many rows can be added.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' A formatter uses this constructor when it rebuilds a serialized table, and it looks
            ''' for exactly this (SerializationInfo, StreamingContext) signature. Changing the
            ''' parameters stops instances of this type from deserializing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor reads the table's state from info. Because VB requires it
                ' first, InitVars runs only after that state is in place.
                MyBase.New(info, context)
                ' Unlike the public constructor, this path calls InitVars and not InitClass.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' VB ignores case, so codeColumn can also be written CodeColumn. The getter returns
            ''' the field as it stands, with no check. Before the field is set it returns Nothing,
            ''' and row(table.codeColumn) then passes Nothing to the DataRow indexer, which throws
            ''' ArgumentNullException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncode
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly stops callers from replacing the field, but DataColumn is a reference type.
            ''' A caller can still change settings such as AllowDBNull or Caption on the returned
            ''' object, and every user of this table sees the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AnnualIncmColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAnnualIncm
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row through this property instead of a name string moves mistakes to
            ''' compile time. A misspelled property name fails the build, while a misspelled string
            ''' fails only when the line runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthIncmDesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthIncmDes
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to one table. Using OthIncmAmtColumn to index a row of a
            ''' different DataTable throws ArgumentException, even if that table has a column with
            ''' the same name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthIncmAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthIncmAmt
                End Get
            End Property
            
            ''' <summary>
            ''' To test for an empty value, call row.IsNull(table.ConstitutionalColumn). Converting
            ''' a DBNull.Value read from the row with CStr or CDate throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ConstitutionalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnConstitutional
                End Get
            End Property
            
            ''' <summary>
            ''' Sorting needs the name, not the object: table.DefaultView.Sort =
            ''' table.DateIncorpColumn.ColumnName &amp; " DESC". The result is newest first only if
            ''' the column's DataType is a date type; a String column sorts by text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DateIncorpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDateIncorp
                End Get
            End Property
            
            ''' <summary>
            ''' table.Select(table.PlaceIncorpColumn.ColumnName &amp; " IS NULL") returns the rows
            ''' whose value is DBNull. Building the filter from ColumnName keeps it correct if the
            ''' column is renamed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceIncorpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPlaceIncorp
                End Get
            End Property
            
            ''' <summary>
            ''' Each property mirrors one field above. A new column needs a field, a matching
            ''' property and the code that assigns the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizNatureColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBizNature
                End Get
            End Property
            
            ''' <summary>
            ''' table.Compute("SUM(" &amp; table.AuthCapColumn.ColumnName &amp; ")", "") totals the
            ''' column only when its DataType is numeric. On a table with no rows the result is
            ''' DBNull.Value, not zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuthCapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuthCap
                End Get
            End Property
            
            ''' <summary>
            ''' row(table.PaidupCapColumn, DataRowVersion.Original) gives the value as of the last
            ''' AcceptChanges. A newly added row has no Original version, so the call throws
            ''' VersionNotFoundException; check row.HasVersion(DataRowVersion.Original) first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidupCapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaidupCap
                End Get
            End Property
            
            ''' <summary>
            ''' While the field is unchanged, each call returns the same DataColumn instance. That
            ''' makes it usable as a key, for example in a Dictionary(Of DataColumn, String) that
            ''' maps RetainEarnColumn to a display label.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RetainEarnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRetainEarn
                End Get
            End Property
            
            ''' <summary>
            ''' AuthDateColumn.Ordinal gives the column's position in Columns. That position comes
            ''' from the order in which columns were added, not from the order of these properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuthDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAuthDate
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning through row(table.PaidupDateColumn) = value converts the value to the
            ''' column's DataType. A value that cannot be converted throws ArgumentException and
            ''' leaves the old value in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidupDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaidupDate
                End Get
            End Property
            
            ''' <summary>
            ''' If the column's AllowDBNull is False, assigning DBNull.Value through
            ''' RetainDateColumn throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RetainDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRetainDate
                End Get
            End Property
            
            ''' <summary>
            ''' On a String column with MaxLength set, assigning a longer string throws
            ''' ArgumentException. A MaxLength of -1 means no limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSLmtChkColumn() As Global.System.Data.DataColumn
                Get
                    ' ECOSLmtChkColumn, ECOSShChkColumn and ECOSTrdColumn each read only their own
                    ' field. None depends on another, so they can be read in any order.
                    Return Me.columnECOSLmtChk
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSShChkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSShChk
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECOSTrdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECOSTrd
                End Get
            End Property
            
            ''' <summary>
            ''' Setting LiveQuoteColumn.ReadOnly to True makes later assignments to rows already in
            ''' the table throw ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiveQuoteColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLiveQuote
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ActiveColumn.DefaultValue affects only rows created afterwards by NewRow.
            ''' Rows already in the table keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DormantColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDormant
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaulterColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaulter
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankruptcyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankruptcy
                End Get
            End Property
            
            ''' <summary>
            ''' OtherColumn and OtherDescColumn return separate columns, so code that clears Other
            ''' does not clear OtherDesc.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOther
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherDesc
                End Get
            End Property
            
            ''' <summary>
            ''' StopPayment, Suspend, Legal and SettleProposal each return only their own field.
            ''' Reading one touches no other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StopPaymentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStopPayment
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuspendColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSuspend
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LegalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLegal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleProposalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleProposal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RiskStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRiskStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetWorthColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetWorth
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MrktDepBillColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMrktDepBill
                End Get
            End Property
            
            ''' <summary>
            ''' The four RelName/RelCode pairs cannot be indexed by number. Code that needs the n-th
            ''' pair must map 1 to RelName1Column, 2 to RelName2Column and so on itself, for
            ''' instance with a Select Case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelName4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelName4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RelCode4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRelCode4
                End Get
            End Property
            
            ''' <summary>
            ''' The same holds for the three bank pairs: BankCode2Column goes with BankAcctNo2Column
            ''' only because of the shared digit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCode3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAcctNo3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAcctNo3
                End Get
            End Property
            
            ''' <summary>
            ''' The Fatca properties follow the field order above, which keeps each property easy to
            ''' find next to its field when one is added or removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrResidentsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrResidents
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrPOBirthColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBirth
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrPOBoxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrPOBox
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaPAGrantFrAddrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaPAGrantFrAddr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrAccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFrTelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFrTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaTINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaTIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaNFFEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaNFFE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaPFFIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaPFFI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaMFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaMFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaFFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaFFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaRFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaRFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaCFIGIINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaCFIGIIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaExBOColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaExBO
                End Get
            End Property
            
            ''' <summary>
            ''' FatcaW8BENColumn and FatcaW8BENEColumn differ only by the final E. Confusing them
            ''' still compiles and silently reads the other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW8BENColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BEN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW8BENEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW8BENE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaW9Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaW9
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Clone creates new DataColumn objects. Using this table's
            ''' FatcaSignedDateColumn to index rows of the clone throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaSignedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaSignedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaRptAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaRptAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NFTFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNFTF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FatcaUSPortfolioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFatcaUSPortfolio
                End Get
            End Property
            
            ''' <summary>
            ''' BankTransferor1Column to BankTransferor3Column share only their digits with the
            ''' BankCode and BankAcctNo properties. Matching a transferor to a bank pair is up to
            ''' the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankTransferor3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankTransferor3
                End Get
            End Property
            
            ''' <summary>
            ''' ReserveColumn and ReserveDateColumn are separate columns. A sort on both lists both
            ''' names, for example ReserveDateColumn.ColumnName &amp; ", " &amp;
            ''' ReserveColumn.ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReserveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReserve
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReserveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReserveDate
                End Get
            End Property
            
            ''' <summary>
            ''' A value read through SIColumn is the row's current version. After RejectChanges it
            ''' goes back to the value held at the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SIColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSI
                End Get
            End Property
            
            ''' <summary>
            ''' The CRS properties run in field order from CRSIndClntColumn to CRSIndCountryColumn,
            ''' and each returns its field with no lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndClntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndClnt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndFrTaxResidentColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndFrTaxResident
                End Get
            End Property
            
            ''' <summary>
            ''' Like the others, reading CRSIndCountryColumn costs one field access. It can be
            ''' called inside row loops without first caching the column in a local.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRSIndCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRSIndCountry
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
