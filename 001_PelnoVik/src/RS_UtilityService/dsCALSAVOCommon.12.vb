' Gives typed, per-column access to rows of several DataSet tables, plus typed arguments for their
' row-change events. Each column property reads or writes one cell through the DataRow indexer. It
' looks up the column object on the typed table the row keeps, then converts the stored object
' with CType to the property's type. Rows are built by their table from a DataRowBuilder, and the
' constructor casts and caches the owning table once so the accessors after it can reach their
' columns. A DBNull cell makes a getter throw, so callers test for null first, for example with
' IsCompanyLogoNull before reading CompanyLogo. The event classes pair a typed row with the
' DataRowAction that says what happened to it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetRSPDataRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the RSP_Frequency_Type cell. As with every accessor in this row,
            ''' the column object comes from tablespGetRSPData, and the DataRow indexer throws
            ''' ArgumentException if that column does not belong to the row's own table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Frequency_Type() As String
                Get
                    ' CType from Object to String works when the cell holds text. A DBNull cell
                    ' cannot be converted, so the getter throws InvalidCastException and does not
                    ' wrap it. Check the row's IsNull with this column first when the cell may be
                    ' empty.
                    Return CType(Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn),String)
                End Get
                Set
                    ' The DataRow indexer stores the value in the row and raises the table's
                    ' column-changing and column-changed events. It throws if the value cannot be
                    ' converted to the column's DataType, or if the row has been deleted.
                    Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Frequency is typed as String, so the cell's text comes back unparsed, and any
            ''' numeric or coded meaning has to be read out by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Frequency() As String
                Get
                    ' Same CType read as above: a stored 12 comes back as the string "12", not the
                    ' number 12, and a DBNull cell throws InvalidCastException.
                    Return CType(Me(Me.tablespGetRSPData.RSP_FrequencyColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Amt is exposed as Decimal, unlike the String-typed charge fields further down,
            ''' so arithmetic on it keeps decimal precision with no floating-point rounding on the
            ''' way in or out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Amt() As Decimal
                Get
                    ' A DBNull cell throws InvalidCastException here because a Decimal cannot hold
                    ' a null to return. A cell holding 250.50 reads back as 250.50D.
                    Return CType(Me(Me.tablespGetRSPData.RSP_AmtColumn),Decimal)
                End Get
                Set
                    ' The Decimal is boxed into the row. Assigning 0 stores a real zero, which
                    ' IsNull does not report as null, so zero and empty stay distinct.
                    Me(Me.tablespGetRSPData.RSP_AmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Dividend_Instruction is plain text to this class. The accessor checks no set of
            ''' allowed values, so any string the column itself accepts is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Dividend_Instruction() As String
                Get
                    ' Returns the stored text as is, with no trimming, so "R " and "R" read back
                    ' differently.
                    Return CType(Me(Me.tablespGetRSPData.Dividend_InstructionColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Dividend_InstructionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Workflow_Code throws on a DBNull cell rather than returning Nothing or an empty
            ''' string, so a missing code and an empty code stay apart when read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Workflow_Code() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Workflow_CodeColumn),String)
                End Get
                Set
                    ' Writes through the indexer like every setter here. If the column has a
                    ' MaxLength, a longer string makes the indexer throw ArgumentException.
                    Me(Me.tablespGetRSPData.Workflow_CodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Charge_No, RSP_Charge_Type, RSP_Charge_Percentage and RSP_Charge_Amount are all
            ''' String-typed, so none of them is validated as a number by these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_No() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_NoColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_NoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Type() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A cell holding "2.5" reads back as the string "2.5". It must be parsed, for instance
            ''' with Decimal.Parse, before it can be combined with RSP_Amt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Percentage() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as String, not Decimal, so comparing two amounts as strings orders them by text
            ''' and puts "100" before "9". Parse both before comparing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Amount() As String
                Get
                    ' Throws InvalidCastException on DBNull like the other String getters, so an
                    ' amount that was never set cannot be read back as an empty string.
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in these accessors fills Created_By, Created_At or Created_IP automatically.
            ''' Each holds whatever was last assigned through its setter or loaded into the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_By() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Created_ByColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_ByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Created_At is a Date, and a DBNull cell throws InvalidCastException. In Visual Basic
            ''' a Date cannot represent null, and Nothing would read as 1/1/0001.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_At() As Date
                Get
                    ' Returns the stored Date with its time of day. This getter does no time-zone
                    ' conversion of its own.
                    Return CType(Me(Me.tablespGetRSPData.Created_AtColumn),Date)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_AtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Created_IP is free text. No format is checked here, so any string within the
            ''' column's limits is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_IP() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Created_IPColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_IPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Updated_By, Updated_At and Updated_IP sit beside the Created fields. No setter in
            ''' this row updates them as a side effect of editing another column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_By() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Updated_ByColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Updated_ByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If the Updated_At cell holds DBNull, for example because it was never assigned,
            ''' reading it throws InvalidCastException. Test it with the row's IsNull and
            ''' Updated_AtColumn before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_At() As Date
                Get
                    Return CType(Me(Me.tablespGetRSPData.Updated_AtColumn),Date)
                End Get
                Set
                    ' Assigning a Date stores it as given, so setting Updated_At earlier than
                    ' Created_At is not refused by this accessor.
                    Me(Me.tablespGetRSPData.Updated_AtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last column of this row. Like the other String properties, it passes its value
            ''' straight to the indexer and adds no checks of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_IP() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Updated_IPColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Updated_IPColumn) = value
                End Set
            End Property
        End Class
        
        ''' <summary>
        ''' Typed row for the aaDORDAVIOSecurityHolidayCalsavo table. The constructor is Friend, so rows come
        ''' from the table's own row creation, not from New in callers.
        ''' </summary>
        Public Class aaDORDAVIOSecurityHolidayCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table this row belongs to. The constructor caches it once, so each accessor
            ''' reaches its DataColumn objects without recasting Me.Table on every call.
            ''' </summary>
            Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Must run first: the base DataRow constructor attaches the row to its table from
                ' the builder, and Me.Table is not set until it has run.
                MyBase.New(rb)
                ' The cast assumes the builder came from an
                ' aaDORDAVIOSecurityHolidayCalsavoDataTable or a subclass. A builder from any
                ' other table type makes CType throw InvalidCastException, and no row is created.
                Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(Me.Table,aaDORDAVIOSecurityHolidayCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qStockCode is read and written as text with no trimming or case folding, so "ABC "
            ''' and "abc" are stored exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Throws InvalidCastException when the cell holds DBNull. Use the row's IsNull
                    ' with qStockCodeColumn first if the cell may be empty.
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HolidayDate is a full Date with its time of day. Comparing it with Date.Today
            ''' matches only if the stored time is midnight, so 14:30 on the same calendar day would
            ''' not be equal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HolidayDate() As Date
                Get
                    ' Unboxes the stored Date directly. A DBNull cell throws InvalidCastException,
                    ' so a holiday row read this way must have its date set.
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy appear on both this row and aaDORDAVIOCompanyCalsavoRow. Each
            ''' reads its own table's column objects, so a value set on one row type never shows on
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy text is stored as assigned. The accessor does not fill it from any current
            ''' user or session.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn),String)
                End Get
                Set
                    ' Writes through the indexer, which raises the table's column-change events
                    ' for this row.
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        ''' <summary>
        ''' Typed row for the aaDORDAVIOCompanyCalsavo table. As with the holiday row, instances come only
        ''' from the table through a DataRowBuilder.
        ''' </summary>
        Public Class aaDORDAVIOCompanyCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Same caching pattern as the holiday row: the typed company table, fixed at
            ''' construction, used by the properties below and by the CompanyLogo null helpers.
            ''' </summary>
            Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Runs before the cast on the next line because the base DataRow constructor is
                ' what assigns Me.Table from the builder.
                MyBase.New(rb)
                ' After this cast succeeds, the row's Table is an
                ' aaDORDAVIOCompanyCalsavoDataTable or a subclass of it. Any other table type
                ' throws InvalidCastException here.
                Me.tableaaDORDAVIOCompanyCalsavo = CType(Me.Table,aaDORDAVIOCompanyCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' qCompanyID is a String, so IDs compare as text: "10" sorts before "9", and "007" is
            ''' not equal to "7".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCompanyID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CompanyCode, CompanyName and the other text columns up to TaxType share one pattern:
            ''' CType to String on read, which throws InvalidCastException on DBNull, and a plain
            ''' indexer write on set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyName() As String
                Get
                    ' Returns the name text unchanged, and setting it does not touch CompanyCode,
                    ' so the two columns can disagree.
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RegisterRef() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BizType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Address, Address1 and Address2 are three separate columns. Nothing here joins or
            ''' orders them, so building a full address text is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address1() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address2() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCityID, qStateID and qCountryID sit beside StateCode and CountryCode, but no
            ''' accessor keeps an ID and its code in step: changing qStateID leaves StateCode as it
            ''' was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCityID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PostCode() As String
                Get
                    ' PostCode is text, so leading zeros such as in "01000" are kept rather than
                    ' dropped as they would be in a number.
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStateID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StateCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CountryCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tel, Fax, Email and Website are stored exactly as assigned, and none of these
            ''' setters runs a format check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tel() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fax() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Website() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Byte() column holding logo data. Its getter turns a null cell into
            ''' StrongTypingException, and IsCompanyLogoNull and SetCompanyLogoNull below let
            ''' callers test and clear the cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyLogo() As Byte()
                Get
                    ' The Try covers only the cast, so the InvalidCastException raised when the
                    ' cell holds DBNull is caught here and rethrown with the column and table
                    ' named.
                    Try 
                        ' For a cell holding 2048 bytes, this returns a Byte() of length 2048.
                        ' DBNull cannot be cast to Byte() and raises InvalidCastException instead.
                        Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn),Byte())
                    Catch e As Global.System.InvalidCastException
                        ' The caught InvalidCastException becomes the inner exception, so its
                        ' stack trace survives for logging. Callers that want no exception should
                        ' check IsCompanyLogoNull first.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyLogo' in table 'aaDORDAVIOCompanyCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Byte() stores it in the cell. To mark the logo as absent,
                    ' SetCompanyLogoNull writes DBNull explicitly.
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate here throws InvalidCastException on DBNull, not StrongTypingException,
            ''' because this getter has no Try block of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LogoPath is a separate String column from CompanyLogo, and setting one leaves the
            ''' other unchanged, so a row can carry bytes, a path, both or neither.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LogoPath() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIN, RegistrationNo, SSTNo, MSICCode, ClassficationCode and TaxType follow the same
            ''' String pattern: text returned unparsed, and InvalidCastException when the cell holds
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIN() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RegistrationNo() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SSTNo() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MSICCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClassficationCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the CompanyLogo cell holds DBNull, including right after
            ''' SetCompanyLogoNull. Call it before reading CompanyLogo to avoid
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCompanyLogoNull() As Boolean
                ' DataRow.IsNull tests the row's current value in this column for DBNull, so a
                ' zero-length Byte() is not null and reports False.
                Return Me.IsNull(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn)
            End Function
            
            ''' <summary>
            ''' Clears the logo. Afterwards IsCompanyLogoNull returns True, and reading CompanyLogo
            ''' throws StrongTypingException until a Byte() is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCompanyLogoNull()
                ' Convert.DBNull is DBNull.Value, which is what IsNull tests for, so this write
                ' and IsCompanyLogoNull agree. The write goes through the indexer and raises
                ' column-change events like any setter.
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCityCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The changed row, stored by the constructor and handed back by Row.
            ''' </summary>
            Private eventRow As aaDORDAVIOCityCalsavoRow
            
            ''' <summary>
            ''' What happened to the row, for example DataRowAction.Add for a newly added row or
            ''' Delete for a removed one. It is read through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument is checked, so a Nothing row is accepted and Row then returns
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCityCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Set once here. Row and Action have no setters, so the pair cannot change after
                ' the event object is made.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCityCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Handlers branch on this value, because one handler can receive adds, edits
                    ' and deletes for the same table.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCommonHolidayCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOCommonHolidayCalsavoRow whose change raised the event. Nothing in the
            ''' type stops the row from being edited while handlers run.
            ''' </summary>
            Private eventRow As aaDORDAVIOCommonHolidayCalsavoRow
            
            ''' <summary>
            ''' Fixed at construction, for example Change when the row's values were edited.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments without validation, the same shape as the other argument
            ''' classes in this dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCommonHolidayCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' DataRowAction is a flags enumeration, so test combined values such as
                    ' ChangeCurrentAndOriginal with a bitwise And rather than equality.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOCountryCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed to aaDORDAVIOCountryCalsavoRow, so a handler reaches the row's columns through
            ''' the typed row without a cast from DataRow.
            ''' </summary>
            Private eventRow As aaDORDAVIOCountryCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Only stores its two arguments, so it accepts any row with any action, including
            ''' Delete for a row that is still present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCountryCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCountryCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Tells handlers whether to treat Row as added, changed, deleted, committed or
                    ' rolled back, matching the DataRowAction values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIODataTypeCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIODataTypeCalsavoRow that changed. As with the other argument classes, the
            ''' row passed in is kept as is, with no copy.
            ''' </summary>
            Private eventRow As aaDORDAVIODataTypeCalsavoRow
            
            ''' <summary>
            ''' The action paired with the row. Because DataRowAction is a flags type, a single
            ''' value can combine more than one change kind.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the argument for one row change and takes the pair as given; nothing ties the
            ''' action to the row's actual state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIODataTypeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIODataTypeCalsavoRow
                Get
                    ' When Action is Delete, reading this row's current column values throws
                    ' DeletedRowInaccessibleException, so only original-version reads work on it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOHolidayCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the aaDORDAVIOHolidayCalsavoRow that changed. This is a different type from
            ''' aaDORDAVIOCommonHolidayCalsavoRowChangeEvent, so a handler written for one does not receive
            ''' the other's events.
            ''' </summary>
            Private eventRow As aaDORDAVIOHolidayCalsavoRow
            
            ''' <summary>
            ''' Set once by the constructor and read back through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' As with the other argument classes, Nothing is accepted for row and stored as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOHolidayCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOHolidayCalsavoRow
                Get
                    ' Returns the stored row. For a Delete action, the typed column properties on
                    ' it throw, since they read the current version.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Action lets one handler for aaDORDAVIOHolidayCalsavoRow changes branch on
                    ' Add, Change and Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
