' Defines typed row classes and row-change event argument classes nested in the dsCALSAVOCommon
' DataSet, so callers get named, typed access to cells instead of indexing a DataRow by column.
' Each row class reaches its columns through a reference to its owning typed table. It reads or
' writes a cell by passing that table's DataColumn object to the DataRow indexer, and converts
' each read with CType. The event argument classes only carry a row and a DataRowAction from the
' code that builds them to the code that handles the event. Option Strict Off turns off
' compile-time checks on narrowing conversions for the whole file, so a conversion problem shows
' up only when a getter runs.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        Inherits DataSet
        
        Partial Public Class spGetRSPDataRow
            Inherits DataRow
            
            ''' <summary>
            ''' Every property in this row class follows one pattern: the getter finds its column
            ''' through the tablespGetRSPData field and converts the cell with CType, and the setter
            ''' writes back through the same DataRow indexer. Each call dereferences that field, so
            ''' it must already refer to the owning table before any property is used. The
            ''' attributes mark the code as tool-generated and tell the debugger to step over it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Frequency_Type() As String
                Get
                    ' Unlike the CompanyLogo getter, there is no Try/Catch here. A DBNull cell
                    ' makes CType throw a plain InvalidCastException rather than a
                    ' StrongTypingException that names the column. The same holds for every other
                    ' String, Date and Decimal getter in the file.
                    Return CType(Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn),String)
                End Get
                Set
                    ' The DataRow indexer converts value to the column's DataType and raises the
                    ' table's ColumnChanging and ColumnChanged events. It marks an Unchanged row
                    ' as Modified once the edit ends, and it rejects a value the column cannot
                    ' hold with an exception instead of storing it.
                    Me(Me.tablespGetRSPData.RSP_Frequency_TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like RSP_Frequency_Type, this is free text. Nothing in the row checks the value, so
            ''' any allowed set of values must come from the column's constraints or from the
            ''' callers that set it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Frequency() As String
                Get
                    ' The cell comes back as String even when its content looks numeric; this
                    ' class never parses it.
                    Return CType(Me(Me.tablespGetRSPData.RSP_FrequencyColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Amt is the only Decimal in this row. A cell holding 250.75 comes back as
            ''' 250.75D, while a DBNull cell throws because Decimal has no null value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Amt() As Decimal
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_AmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_AmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Dividend_Instruction and Workflow_Code are plain strings with no range or format
            ''' checks in this class, and the getter returns whatever text is stored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Dividend_Instruction() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Dividend_InstructionColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Dividend_InstructionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Workflow_Code() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Workflow_CodeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Workflow_CodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_No() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_NoColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_NoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Type() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Charge_Percentage is typed String, not Decimal like RSP_Amt. Any arithmetic with
            ''' it means the caller must first parse the text, for example with Decimal.Parse, and
            ''' deal with text that does not parse.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Percentage() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_PercentageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RSP_Charge_Amount is also String. Parse it explicitly before combining it with
            ''' RSP_Amt rather than relying on the implicit conversions that Option Strict Off
            ''' allows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RSP_Charge_Amount() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.RSP_Charge_AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Created_By, Created_At and Created_IP form an audit group with the Updated_ trio
            ''' below. This class fills none of them automatically, so whoever creates or changes a
            ''' row must set them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_By() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Created_ByColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_ByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_At() As Date
                Get
                    ' CType to Date cannot produce a null Date, so reading a row whose Created_At
                    ' was never set throws here. When rows may arrive without it, test the cell
                    ' first with IsNull on the column.
                    Return CType(Me(Me.tablespGetRSPData.Created_AtColumn),Date)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_AtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_IP() As String
                Get
                    ' Created_IP and Updated_IP are plain strings; no address format is checked
                    ' here.
                    Return CType(Me(Me.tablespGetRSPData.Created_IPColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Created_IPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Updated_ columns change only when a caller assigns them; writing any other
            ''' property leaves them as they were.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_By() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Updated_ByColumn),String)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Updated_ByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_At() As Date
                Get
                    ' This uses the same Date conversion as Created_At: a DBNull cell throws, and
                    ' any time of day stored in the cell is kept in the returned Date.
                    Return CType(Me(Me.tablespGetRSPData.Updated_AtColumn),Date)
                End Get
                Set
                    Me(Me.tablespGetRSPData.Updated_AtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Updated_IP() As String
                Get
                    Return CType(Me(Me.tablespGetRSPData.Updated_IPColumn),String)
                End Get
                Set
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
            ''' Every property below uses this typed table reference to find its DataColumn.
            ''' Indexing with the DataColumn object avoids the by-name lookup that a string index
            ''' would need on each access.
            ''' </summary>
            Private tableaaDORDAVIOSecurityHolidayCalsavo As aaDORDAVIOSecurityHolidayCalsavoDataTable
            
            ''' <summary>
            ''' Friend limits construction to this assembly. A DataRowBuilder comes from the table's
            ''' own row creation, such as NewRow, so the table makes rows of this type rather than
            ''' code calling New directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first because it attaches the row to its table.
                ' Only after that is Me.Table available for the cast that follows.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any other table
                ' type. So this row can only exist inside an aaDORDAVIOSecurityHolidayCalsavoDataTable.
                Me.tableaaDORDAVIOSecurityHolidayCalsavo = CType(Me.Table,aaDORDAVIOSecurityHolidayCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Each row pairs qStockCode with HolidayDate. Nothing here makes a pair unique, so
            ''' duplicate holidays for one stock are refused only if the table defines a key over
            ''' them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HolidayDate() As Date
                Get
                    ' The returned Date keeps whatever time of day the cell holds. Comparisons
                    ' against a date-only value should compare the Date parts, for example
                    ' HolidayDate.Date = someDay.Date.
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.HolidayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Only callers set KeyInDate and KeyInBy. Like the other Date getters, KeyInDate
            ''' throws if its cell is DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSecurityHolidayCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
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
            ''' This plays the same role as the holiday row's table field: every property below
            ''' reads its DataColumn from it, so it is this row's only route to its table's columns.
            ''' </summary>
            Private tableaaDORDAVIOCompanyCalsavo As aaDORDAVIOCompanyCalsavoDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' This runs before the cast for the same reason as in the holiday row: the base
                ' constructor is what sets Me.Table.
                MyBase.New(rb)
                ' Throws InvalidCastException unless the builder's table is an
                ' aaDORDAVIOCompanyCalsavoDataTable. After this the field is never reassigned in this
                ' class.
                Me.tableaaDORDAVIOCompanyCalsavo = CType(Me.Table,aaDORDAVIOCompanyCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' The company row's String properties behave like those of the other rows: each
            ''' returns the value as stored, and a DBNull cell throws InvalidCastException instead
            ''' of giving Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCompanyID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCompanyIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RegisterRef() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.RegisterRefColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BizType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.BizTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Address, Address1 and Address2 are three independent columns and nothing here joins
            ''' them. Code that shows a full address must combine them itself and decide how to
            ''' handle empty parts.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.AddressColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address1() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.Address1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Address2() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.Address2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStateID sits beside StateCode, and qCountryID beside CountryCode. Setting one of a
            ''' pair does not update the other, so callers that change one must keep its partner
            ''' consistent.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCityID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCityIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PostCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.PostCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStateID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qStateIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StateCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.StateCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.qCountryIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CountryCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CountryCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tel, Fax, Email and Website are stored as given, with no format checks in this
            ''' class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tel() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TelColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fax() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.FaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.EmailColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Website() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.WebsiteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the only getter in the file that expects DBNull. It has the companion
            ''' methods IsCompanyLogoNull and SetCompanyLogoNull, so call IsCompanyLogoNull before
            ''' reading when a company may have no logo.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CompanyLogo() As Byte()
                Get
                    Try 
                        ' Casting DBNull.Value to Byte() fails with InvalidCastException, and the
                        ' Catch turns that into a StrongTypingException.
                        Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn),Byte())
                    Catch e As InvalidCastException
                        ' Every InvalidCastException from the cast gets this DBNull message. The
                        ' original exception is passed as the inner exception, so its own details
                        ' stay available.
                        Throw New StrongTypingException("The value for column 'CompanyLogo' in table 'aaDORDAVIOCompanyCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' To clear the logo, call SetCompanyLogoNull, which stores DBNull explicitly.
                    ' An empty array instead stores a zero-length value, and IsCompanyLogoNull
                    ' reports that as not null.
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Like the holiday row's KeyInDate, this converts the cell to Date and throws
                    ' on DBNull.
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LogoPath is separate from CompanyLogo, and writing one leaves the other as it was.
            ''' Code that keeps both must update both.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LogoPath() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.LogoPathColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIN, RegistrationNo, SSTNo, MSICCode, ClassficationCode and TaxType are plain String
            ''' columns with no checks in this class, and their getters return exactly the stored
            ''' text.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIN() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TINColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RegistrationNo() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.RegistrationNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SSTNo() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.SSTNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MSICCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.MSICCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClassficationCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.ClassficationCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOCompanyCalsavo.TaxTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCompanyLogoNull() As Boolean
                ' DataRow.IsNull returns True when the cell holds DBNull. After SetCompanyLogoNull
                ' this returns True and the CompanyLogo getter would throw; with a stored logo of
                ' any length, including zero bytes, it returns False.
                Return Me.IsNull(Me.tableaaDORDAVIOCompanyCalsavo.CompanyLogoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCompanyLogoNull()
                ' System.Convert.DBNull is the same object as DBNull.Value, so IsCompanyLogoNull
                ' detects this stored null. The write goes through the indexer, so like any other
                ' set it raises column-change events and marks the row Modified.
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
            ''' Only the constructor sets this field, and only the read-only Row property exposes
            ''' it, so a handler cannot replace the row the event describes.
            ''' </summary>
            Private eventRow As aaDORDAVIOCityCalsavoRow
            
            ''' <summary>
            ''' This holds the DataRowAction passed in, for example Add for a newly added row or
            ''' Change for an edited one. The constructor stores it without checking which value it
            ''' is.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The constructor checks neither argument, so Row is Nothing if a caller passes
            ''' Nothing. Handlers that dereference Row depend on the code raising the event always
            ''' supplying a row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCityCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The row comes back already typed as aaDORDAVIOCityCalsavoRow, so handlers read its
            ''' columns through typed properties without casting.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCityCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Together with Row, this tells a handler which operation applied to that row, so it
            ''' can, for example, ignore Commit or Rollback and react only to Change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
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
            ''' This has the same shape as the city event class: only the constructor writes the two
            ''' fields, so the row and action pair stays fixed for the life of the event object.
            ''' </summary>
            Private eventRow As aaDORDAVIOCommonHolidayCalsavoRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCommonHolidayCalsavoRow, ByVal action As DataRowAction)
                ' This calls the parameterless EventArgs constructor; the class adds only the row
                ' and action fields on top of it.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCommonHolidayCalsavoRow
                Get
                    ' This returns the stored reference to the row object, so changes a handler
                    ' makes through it change that same row.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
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
            ''' Country event arguments follow the same pattern and differ only in the row type,
            ''' which lets handlers for this table use the country row's properties directly.
            ''' </summary>
            Private eventRow As aaDORDAVIOCountryCalsavoRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOCountryCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOCountryCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Action is a DataRowAction enum value, so the caller gets its own copy; Row,
                    ' by contrast, hands back the same row object each time.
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
            ''' Data-type event arguments repeat the pattern again, with
            ''' aaDORDAVIODataTypeCalsavoRow as the carried row type.
            ''' </summary>
            Private eventRow As aaDORDAVIODataTypeCalsavoRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' As in the other event classes, nothing stops construction with an action that does
            ''' not match what happened to the row; the value is stored as given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIODataTypeCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIODataTypeCalsavoRow
                Get
                    ' Each call returns the same row object that was passed to the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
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
            ''' This class wraps aaDORDAVIOHolidayCalsavoRow, a different row type from the one in
            ''' the common-holiday event class above, so the two event argument types are not
            ''' interchangeable.
            ''' </summary>
            Private eventRow As aaDORDAVIOHolidayCalsavoRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row and action are captured together here, so a handler always sees the action
            ''' that was reported for this particular row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOHolidayCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOHolidayCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' This returns the action exactly as the constructor received it; no mapping
                    ' or defaulting is applied.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
