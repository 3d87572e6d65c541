' Strongly typed row wrappers and row-change event arguments for the dsCALSAVOCommon typed
' DataSet, continuing its partial class. Each row type reaches its own typed table and turns every
' property into a read or write of the DataRow indexer, keyed by that table's column object. Reads
' cast the stored Object to the property's CLR type. Only CompanyLogo guards its read against
' DBNull, and it is paired with IsCompanyLogoNull and SetCompanyLogoNull. Each event argument
' class holds a typed row and a DataRowAction given to its constructor and exposes both read-only.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits DataSet
    
    Partial Public Class spGetRSPDataRow
        Inherits DataRow
        
        ''' <summary>
        ''' Every spGetRSPData accessor indexes the row by the DataColumn held on tablespGetRSPData
        ''' rather than by a column name string, so each access skips a lookup in the table's column
        ''' collection by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency_Type() As String
            Get
                ' There is no DBNull guard in this getter, unlike CompanyLogo further down. If the
                ' column holds DBNull, the cast to String fails and that exception reaches the
                ' caller unwrapped.
                Return CType(Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer raises the owning table's ColumnChanging and
                ' ColumnChanged events and records the new value in the row's current version. The
                ' column's DataType decides which values the assignment accepts.
                Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency() As String
            Get
                ' Frequency is kept as text rather than a number, and this accessor does no
                ' validation or parsing of its content. Callers must interpret whatever string the
                ' column holds.
                Return CType(Me(Me.tablespGetRSPData.RSP_FrequencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_FrequencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Amt() As Decimal
            Get
                ' The cast unboxes the stored Object as Decimal. A DBNull value makes it throw, so
                ' callers must be sure the amount column holds a value before reading it.
                Return CType(Me(Me.tablespGetRSPData.RSP_AmtColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed into the row's Object slot. Any rounding or scale rule
                ' would come from the column definition, not from this setter.
                Me(Me.tablespGetRSPData.RSP_AmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dividend_Instruction() As String
            Get
                ' Like the other string columns here, the dividend instruction is passed through
                ' as raw text, with no check that it is one of a fixed set of values.
                Return CType(Me(Me.tablespGetRSPData.Dividend_InstructionColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Dividend_InstructionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workflow_Code() As String
            Get
                ' The workflow code is read without a DBNull check, so the same failure applies as
                ' for RSP_Frequency_Type when the column is empty.
                Return CType(Me(Me.tablespGetRSPData.Workflow_CodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Workflow_CodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_No() As String
            Get
                ' The charge number is a String, not a numeric key, so leading zeros or letters in
                ' it survive a round trip through this property.
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_NoColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_NoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Type() As String
            Get
                ' Charge type is plain text. Nothing in the row ties its value to how
                ' RSP_Charge_Percentage or RSP_Charge_Amount should be read.
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Percentage() As String
            Get
                ' The percentage is typed String, so any arithmetic needs the caller to parse it
                ' first; for example, a stored "2.5" has to go through Decimal.Parse before it can
                ' be applied to RSP_Amt.
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Amount() As String
            Get
                ' Unlike RSP_Amt, which is Decimal, the charge amount is exposed as String. Sums
                ' or comparisons on it need an explicit conversion by the caller.
                Return CType(Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                ' The Created_* and Updated_* audit columns are ordinary read-write properties.
                ' Nothing in this row class fills them automatically, so whatever code saves the
                ' row has to set them.
                Return CType(Me(Me.tablespGetRSPData.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                ' The stored value is cast to Date with no DBNull check. A row whose creation time
                ' is empty throws here instead of returning a default date.
                Return CType(Me(Me.tablespGetRSPData.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                ' The creator's IP address is kept as free text, and no format is checked on read
                ' or write.
                Return CType(Me(Me.tablespGetRSPData.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Created_IPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_By() As String
            Get
                ' Updated_By mirrors Created_By. The two are independent columns, and setting one
                ' never touches the other.
                Return CType(Me(Me.tablespGetRSPData.Updated_ByColumn),String)
            End Get
            Set
                Me(Me.tablespGetRSPData.Updated_ByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_At() As Date
            Get
                ' Updated_At is read as Date in the same way as Created_At. Neither getter
                ' compares the two or enforces that the update time is not earlier than the
                ' creation time.
                Return CType(Me(Me.tablespGetRSPData.Updated_AtColumn),Date)
            End Get
            Set
                Me(Me.tablespGetRSPData.Updated_AtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_IP() As String
            Get
                ' Updated_IP is read like Created_IP, and a DBNull in the column makes the String
                ' cast fail.
                Return CType(Me(Me.tablespGetRSPData.Updated_IPColumn),String)
            End Get
            Set
                ' The assignment goes straight to the indexer, so setting the same value twice
                ' still passes through the table's column-change events each time.
                Me(Me.tablespGetRSPData.Updated_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOSecurityHolidayCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' This is the typed table reference cached at construction. Every property below reads its
        ''' column objects from it, instead of recasting Me.Table on each access.
        ''' </summary>
        Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build these rows; it needs
        ''' a DataRowBuilder, which DataTable supplies when it creates rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor has to run first because it attaches the row to its table;
            ' until then Me.Table is not available for the cast below.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if a table of another type builds this row, so
            ' rows for this class can only come from aaDORDAVIOSecurityHolidayCalsavoDataTable.
            Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(Me.Table,aaDORDAVIOSecurityHolidayCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' The stock code is read as a String with no DBNull guard, so a holiday row
                ' without a stock code fails on this read.
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDate() As Date
            Get
                ' HolidayDate returns a full Date with its time part intact. The accessor does not
                ' strip the time, so matching a holiday against a date that carries a time needs
                ' truncation by the caller.
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate is cast to Date unguarded. An empty key-in date throws rather than
                ' yielding Date.MinValue.
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy stores whatever text is assigned. The row does not fill it from the
                ' current user.
                Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCompanyCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' This field caches the company table. It is assigned once in the constructor and is what
        ''' every accessor in this class uses to find its columns.
        ''' </summary>
        Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
        
        ''' <summary>
        ''' As with the holiday row, construction goes through a DataRowBuilder, and the Friend
        ''' access keeps it inside this assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row type to aaDORDAVIOCompanyCalsavoDataTable, and any other table type
            ' throws InvalidCastException here.
            Me.tableaaDORDAVIOCompanyCalsavo = CType(Me.Table,aaDORDAVIOCompanyCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                ' qCompanyID is a String rather than an integer. Identifiers are compared as text
                ' wherever this value is used as a key.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyCode() As String
            Get
                ' CompanyCode and qCompanyID are separate columns, and the row keeps no link
                ' between them when either is changed.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                ' The company name is read unguarded, so a DBNull name surfaces as a failed cast
                ' on read.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegisterRef() As String
            Get
                ' The register reference is stored as plain text with no format check.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BizType() As String
            Get
                ' BizType is a free-text column. This accessor does not restrict it to a known
                ' list.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                ' Address, Address1 and Address2 are three independent lines. Nothing here joins
                ' them, so building a full address is left to whoever reads them.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCityID() As String
            Get
                ' The city, state and country each appear both as a q-prefixed ID column and, for
                ' state and country, as a code column. The row does not keep an ID and its code in
                ' step when one is set.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                ' The post code is a String, so leading zeros are preserved exactly as stored.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStateID() As String
            Get
                ' qStateID is set independently of StateCode. Changing one does not update the
                ' other.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                ' qCountryID follows the same pattern as qStateID and qCityID: a text identifier
                ' with no DBNull guard.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                ' Tel, Fax, Email and Website are stored as raw strings. No format or reachability
                ' check is done on assignment.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                ' Like the other contact columns, Website reads straight from the indexer and
                ' fails on DBNull.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyLogo() As Byte()
            Get
                ' This is the only getter in the file wrapped in Try. An empty logo is normal
                ' enough that its failure is given a clearer exception type and message.
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn),Byte())
                Catch e As InvalidCastException
                    ' The InvalidCastException is passed as the inner exception, so the original
                    ' stack stays available. Callers can avoid the throw entirely by testing
                    ' IsCompanyLogoNull first.
                    Throw New StrongTypingException("The value for column 'CompanyLogo' in table 'aaDORDAVIOCompanyCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Byte array. To clear the logo, use SetCompanyLogoNull,
                ' because the getter never returns Nothing and only a DBNull marks the column as
                ' empty.
                Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The company KeyInDate has no guard, unlike CompanyLogo; an empty value throws
                ' from the Date cast.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogoPath() As String
            Get
                ' LogoPath is a separate text column from the CompanyLogo bytes. This row does not
                ' load one from the other or keep the two consistent.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                ' TIN, RegistrationNo, SSTNo, MSICCode, ClassficationCode and TaxType are all
                ' plain strings. No check or normalisation is applied on read or write.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistrationNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICCode() As String
            Get
                ' The MSIC code is kept as text, so codes are compared character by character and
                ' not as numbers.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassficationCode() As String
            Get
                ' The property name ClassficationCode matches its column property on the table;
                ' renaming one without the other breaks the compile.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                ' TaxType is the last column accessor. Like the rest apart from CompanyLogo, it
                ' has no null test or null setter in this class.
                Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyLogoNull() As Boolean
            ' IsNull returns True when the column holds DBNull. Check it before reading
            ' CompanyLogo to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyLogoNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. Assigning it marks the logo as
            ' empty, and it goes through the same column-change events as a normal set.
            Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCityCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row is assigned only in the constructor and exposed read-only, so a handler cannot
        ''' swap which row the event refers to.
        ''' </summary>
        Private eventRow As aaDORDAVIOCityCalsavoRow
        
        ''' <summary>
        ''' The action records what happened to the row, such as Add, Change or Delete, as a
        ''' DataRowAction value.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCityCalsavoRow, ByVal action As DataRowAction)
            ' EventArgs has no state to set up. The base call is only there for explicit
            ' construction order.
            MyBase.New
            ' The row is stored exactly as passed; a Nothing row is kept and later returned by Row
            ' without complaint.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCityCalsavoRow
            Get
                ' Row returns the same instance that was passed to the constructor, so changes a
                ' handler makes through it affect the live table row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers branch on this value to tell, for example, an added city row from a
                ' deleted one.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCommonHolidayCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The common-holiday event argument follows the same pattern as the city one: fields set
        ''' once, then read through read-only properties.
        ''' </summary>
        Private eventRow As aaDORDAVIOCommonHolidayCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow, ByVal action As DataRowAction)
            ' The base EventArgs construction comes first; the two assignments below are all the
            ' state this object has.
            MyBase.New
            ' There is no validation of row or action, and both are stored as given.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCommonHolidayCalsavoRow
            Get
                ' The returned row is the live common-holiday row, not a snapshot of its values.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action tells a handler which DataRowAction triggered the event for this row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOCountryCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' This holds the country row the event concerns, assigned only in the constructor.
        ''' </summary>
        Private eventRow As aaDORDAVIOCountryCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOCountryCalsavoRow, ByVal action As DataRowAction)
            ' The constructor needs no more setup than storing the row and action.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOCountryCalsavoRow
            Get
                ' Row gives handlers the typed country row directly, so they need no cast from
                ' DataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action is read-only; the value fixed at construction is what every handler sees.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIODataTypeCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The data-type event argument stores its row the same way, with no way to change it after
        ''' construction.
        ''' </summary>
        Private eventRow As aaDORDAVIODataTypeCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIODataTypeCalsavoRow, ByVal action As DataRowAction)
            ' Construction only captures the two arguments.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIODataTypeCalsavoRow
            Get
                ' The typed row is returned as given, and may be Nothing if Nothing was passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The DataRowAction returned here is the one supplied at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOHolidayCalsavoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The holiday event argument mirrors the other four classes in this file, differing only
        ''' in its row type.
        ''' </summary>
        Private eventRow As aaDORDAVIOHolidayCalsavoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOHolidayCalsavoRow, ByVal action As DataRowAction)
            ' The base call is followed by two plain field assignments, so building one of these
            ' cannot fail.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOHolidayCalsavoRow
            Get
                ' Row returns the holiday row instance the event was raised for.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action returns the stored DataRowAction unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
