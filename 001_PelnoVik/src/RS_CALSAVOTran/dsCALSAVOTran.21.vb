' Gives two row types of the dsCALSAVOTran DataSet typed access to their columns. Each property
' getter reads a cell through the DataRow indexer, using a DataColumn taken from the row's cached
' table reference, and casts the boxed value to the property type. Each setter writes the value
' back through the same indexer. aaDORDAVIOSecurityCalsavoRow reads its columns through
' tableaaDORDAVIOSecurityCalsavo, and aaAAAAMLAsdfRow reads them through tableaaAAAAMLAsdf, which
' its constructor fills from the row's Table. With Option Strict Off, each CType from Object
' becomes a conversion at run time. A cell of an unexpected type, or a DBNull cell, therefore
' fails when it is read, not when the code is compiled.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOSecurityCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' The getter converts the stored value to Double at run time, so a numeric cell of another
        ''' type widens: an Integer 2500000 reads as 2500000.0. There is no null check, so a DBNull
        ''' cell throws InvalidCastException instead of returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.IssuedSizeColumn),Double)
            End Get
            Set
                ' Assigning through the DataRow indexer lets the DataColumn convert and check the
                ' value against its DataType. It also raises the table's ColumnChanging and
                ' ColumnChanged events. On an Unchanged row outside BeginEdit, it moves RowState
                ' to Modified, so GetChanges and AcceptChanges will see the new value.
                Me(Me.tableaaDORDAVIOSecurityCalsavo.IssuedSizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat these accessors as non-user code under Just
        ''' My Code, so stepping into a property call passes over the body.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                ' CType to String turns a non-string cell into its text, so a numeric 42 reads as
                ' "42". A DBNull cell throws InvalidCastException instead of giving Nothing or an
                ' empty string.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                ' The conversion to Short narrows at run time. An Integer cell holding 12 reads as
                ' 12, but a stored 40000 is past the Short limit of 32767 and throws
                ' OverflowException instead of wrapping.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qKLSESectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qIntSectorColumn),Short)
            End Get
            Set
                ' The value arrives as a Short. If the column's DataType is different, the DataRow
                ' assignment converts it. If the column cannot hold the value, the assignment
                ' throws and the cell keeps its old contents.
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                ' The text is returned exactly as stored, with no trimming or case change.
                ' Comparisons against this value must therefore match any padding that the stored
                ' value carries.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' Empty text and DBNull are different cells here. An empty string reads back as
                ' "", but a cell left at DBNull makes the cast throw.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.StockCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                ' Inactive is typed as Short, not Boolean. The getter passes through whatever
                ' number is stored, such as 2, without limiting it to 0 or 1, so tests against it
                ' should compare numbers and not assume a flag.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.InactiveColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                ' The Integer conversion rounds a fractional cell to the nearest even whole
                ' number. A Decimal 2.5 reads as 2 and 3.5 reads as 4. It does not truncate.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.StockCycleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                ' The Integer return type limits the value to about plus or minus 2,147,483,647. A
                ' larger stored number, such as a Long of 3000000000, throws OverflowException
                ' when read.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.LowCostMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ListedFlag and IslamicFlag, like Inactive, are Short values and not Booleans. Any
        ''' nonzero number the column holds is returned unchanged, and the getter gives no meaning
        ''' to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.ListedFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.IslamicFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DateTime cell is returned as is, including its time of day. A DBNull cell
                ' throws, and because Date is a value type this getter has no Nothing result to
                ' signal a missing date.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' This is a separate column from KeyInDate. Setting one never updates the other,
                ' so code that records who keyed a row in must assign both.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                ' The Boolean conversion maps a numeric cell of 0 to False and any other number,
                ' such as 1 or -1, to True. A DBNull cell throws instead of reading as False.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.RebatableFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.RebatableFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                ' A Double cell such as 0.0015 converts to Decimal 0.0015. Decimal holds base-10
                ' fractions exactly, unlike the Double that IssuedSize returns, so rate arithmetic
                ' done on this value does not pick up binary rounding error.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.RebateFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.IDSourceColumn),Integer)
            End Get
            Set
                ' Each setter writes immediately. Inside a BeginEdit block the change stays
                ' proposed until EndEdit, and CancelEdit would discard it together with the other
                ' columns changed in that block.
                Me(Me.tableaaDORDAVIOSecurityCalsavo.IDSourceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.ValMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFLink() As String
            Get
                ' This is plain text with no link checking or parsing. The getter returns the
                ' stored string unchanged.
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qUTFLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qUTFLinkColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSecurityCalsavo.qCommAssetClassColumn),String)
            End Get
            Set
                ' This is the last column setter of this row type. Writing it follows the same
                ' indexer path as the others, so column events and the RowState change apply here
                ' too.
                Me(Me.tableaaDORDAVIOSecurityCalsavo.qCommAssetClassColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaAAAAMLAsdfRow
        Inherits DataRow
        
        ''' <summary>
        ''' Only a DataTable can create a DataRowBuilder, so these rows come into being through
        ''' their table's row creation, such as NewRow. The constructor caches the typed table, and
        ''' every property of this row type takes its DataColumn objects from that cache.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New attaches the row to the table held by the builder, so Me.Table is already
            ' set when the next line reads it.
            MyBase.New(rb)
            ' The typed table is cast once and kept, so each property reads its column without a
            ' further cast. If the row's table is not an aaAAAAMLAsdfDataTable, this CType throws
            ' InvalidCastException and the row is not built.
            Me.tableaaAAAAMLAsdf = CType(Me.Table,aaAAAAMLAsdfDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property of this row type reads through tableaaAAAAMLAsdf. They depend on the
        ''' constructor above having stored that reference before any of them is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientCode() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.qClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.qClientCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClientType is free text. The getter returns the stored value without checking it against
        ''' any fixed set of codes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientType() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ClientTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ClientTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qControlPersonCode() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.qControlPersonCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.qControlPersonCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.SalutationColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.SalutationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname, Firstname and OtherName read three independent columns. Nothing here joins them
        ''' into one name, and setting one leaves the others as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Surname() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.SurnameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.SurnameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.FirstnameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherName() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.OtherNameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.OtherNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.GenderColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.GenderColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MaritalStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MaritalStatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.RaceColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.RaceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.NationalityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                ' DateOfBirth is a Date value, so a missing birth date stored as DBNull throws
                ' InvalidCastException here instead of returning a default date.
                Return CType(Me(Me.tableaaAAAAMLAsdf.DateOfBirthColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.DateOfBirthColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Religion() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ReligionColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ReligionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AnnualIncome is typed String, not a number. A stored "50000" comes back as text, and any
        ''' comparison or sum needs an explicit parse first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnnualIncome() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.AnnualIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.AnnualIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceOfIncome() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.SourceOfIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.SourceOfIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                ' Keeping this as String preserves leading zeros and separators that are stored in
                ' the text. A numeric cell such as 12345 would come back as "12345" with none.
                Return CType(Me(Me.tableaaAAAAMLAsdf.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ICNumberColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Occupation() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.OccupationColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.OccupationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.TelColumn),String)
            End Get
            Set
                ' The setter stores the string as given, with no format check. The DataColumn
                ' rejects it only if it breaks a column constraint such as MaxLength.
                Me(Me.tableaaAAAAMLAsdf.TelColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MobileColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MobileColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address, PostCode, City, State and Country read their own columns. None of them falls
        ''' back to the mailing fields below when empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.AddressColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.PostCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.CityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.StateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.CountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MailingAddress, MPostCode, MCity, MState and MCountry are a second, independent address
        ''' group. Assigning the first group never copies values into these columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MailingAddressColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MPostCode() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MPostCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCity() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MCityColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MCityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MState() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MStateColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MStateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCountry() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.MCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.MCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The company fields, from ComRegNo onward, sit on the same row as the personal fields.
        ''' Each getter returns its own cell and does not depend on EntityType or ClientType.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComRegNo() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.ComRegNoColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.ComRegNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateName() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.CorporateNameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.CorporateNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntityType() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.EntityTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.EntityTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.DepartmentColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.DepartmentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InceptionDate() As Date
            Get
                ' InceptionDate follows the same rule as DateOfBirth: a DBNull cell throws, and
                ' there is no Nothing result for an unset date.
                Return CType(Me(Me.tableaaAAAAMLAsdf.InceptionDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.InceptionDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateStatus() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.CorporateStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.CorporateStatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorporateIncomeSource() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.CorporateIncomeSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.CorporateIncomeSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is stored and returned as text, so any leading zeros or letters in the stored value
        ''' are kept exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeTaxNumber() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.IncomeTaxNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.IncomeTaxNumberColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.LastKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastKeyInDate and LastKeyInBy are separate cells. Updating a row's other fields does not
        ''' touch either of them, so both must be set for them to reflect the latest change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Risk() As String
            Get
                ' Risk is returned as stored text with no mapping or validation. An empty string
                ' comes back as "", while DBNull throws like the other getters.
                Return CType(Me(Me.tableaaAAAAMLAsdf.RiskColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.RiskColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property of aaAAAAMLAsdfRow. It reads and writes through the cached
        ''' table in the same way as every property above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RelevantLegalName() As String
            Get
                Return CType(Me(Me.tableaaAAAAMLAsdf.RelevantLegalNameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAAMLAsdf.RelevantLegalNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
