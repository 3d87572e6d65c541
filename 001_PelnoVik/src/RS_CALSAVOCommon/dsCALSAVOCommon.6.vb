' Defines typed row classes for the tables of the dsCALSAVOCommon data set. Each class keeps a
' reference to its owning typed table and exposes one property per column. Every constructor runs
' the base DataRow constructor and then casts Me.Table to the matching typed table, which gives
' the properties access to that table's DataColumn objects. Each getter indexes the row with one
' of those columns and converts the stored Object with CType, and each setter writes back through
' the same indexer. No getter checks for DBNull first, so reading a null cell throws
' InvalidCastException instead of returning a default. Option Strict Off lets the conversions from
' Object compile and run at runtime.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOCommon
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOCityCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' CityName and every other accessor on this row index through tableaaDORDAVIOCityCalsavo,
        ''' so that field must reference the owning typed table before any of them is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CityName() As String
            Get
                ' CType turns the stored Object into a String. A DBNull cell has no String
                ' conversion and throws InvalidCastException, so a caller that may meet an empty
                ' city must test IsNull on the column first.
                Return CType(Me(Me.tableaaDORDAVIOCityCalsavo.CityNameColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer runs the table's column validation and its
                ' ColumnChanging and ColumnChanged events. Once the edit is committed, an
                ' Unchanged row becomes Modified until AcceptChanges is called.
                Me(Me.tableaaDORDAVIOCityCalsavo.CityNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStateID is a String here, as it is on aaDORDAVIOStateCalsavoRow and
        ''' aaDORDAVIOHolidayCalsavoRow, so a value read from one of those rows can be assigned here
        ''' without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStateID() As String
            Get
                ' Indexing by the DataColumn object, not by the column's name string, avoids a
                ' name lookup on every read.
                Return CType(Me(Me.tableaaDORDAVIOCityCalsavo.qStateIDColumn),String)
            End Get
            Set
                ' Passing Nothing stores a missing value, which the row reads back as DBNull, so
                ' the getter above would then throw InvalidCastException.
                Me(Me.tableaaDORDAVIOCityCalsavo.qStateIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCountryID is typed String on every row class here that has it: city, common holiday,
        ''' country, holiday, state and currency. Country keys therefore pass between these rows
        ''' without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                ' No default is substituted for a null cell; the conversion to String throws
                ' instead.
                Return CType(Me(Me.tableaaDORDAVIOCityCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCityCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this property cannot report an absent date. A DBNull cell
        ''' throws on read, and Nothing passed to the setter arrives as Date.MinValue, not as a
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A cell that already holds a Date comes back unchanged. Any other stored type
                ' goes through the Visual Basic runtime conversion rules for Date.
                Return CType(Me(Me.tableaaDORDAVIOCityCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCityCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is plain text with no format applied on the row. The KeyInDate and KeyInBy pair
        ''' appears on nine of the row classes here, always with the same types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Like the other String getters, this throws rather than returning Nothing when
                ' the cell is DBNull.
                Return CType(Me(Me.tableaaDORDAVIOCityCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCityCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCommonHolidayCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Each property below
        ''' takes its DataColumn object from here, and nothing else in the class assigns this field.
        ''' </summary>
        Private tableaaDORDAVIOCommonHolidayCalsavo As aaDORDAVIOCommonHolidayCalsavoDataTable
        
        ''' <summary>
        ''' Friend limits construction to this assembly. A DataRowBuilder is supplied by DataTable
        ''' when it creates a row, so rows of this class come from their table rather than from
        ''' callers using New directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New must run first because it attaches the row to its table, and only then
            ' does Me.Table return the owner. The cast throws InvalidCastException unless that
            ' owner is an aaDORDAVIOCommonHolidayCalsavoDataTable, so a row of this class never belongs to
            ' any other table type.
            Me.tableaaDORDAVIOCommonHolidayCalsavo = CType(Me.Table,aaDORDAVIOCommonHolidayCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qComHolidayID is read and written as String, and the row itself adds no length or format
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qComHolidayID() As String
            Get
                ' Throws InvalidCastException on a DBNull cell; there is no fallback value.
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.qComHolidayIDColumn),String)
            End Get
            Set
                ' Changing a value that may act as a key changes only the row's Current version.
                ' The Original version keeps the old value until AcceptChanges.
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.qComHolidayIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text description; the same String getter and setter pattern, with the same DBNull
        ''' behaviour, as the identifier above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComHolidayDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.ComHolidayDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.ComHolidayDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike HolidayDate on aaDORDAVIOHolidayCalsavoRow, this date column is exposed as
        ''' String. No date conversion happens here, and any text the column accepts is stored as
        ''' given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComHolidayDate() As String
            Get
                ' Because the result is text, comparing or sorting these values goes character by
                ' character. For example, "10" orders before "9" whatever dates the strings stand
                ' for.
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.ComHolidayDateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.ComHolidayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String country key as on the other rows. An empty or null cell must be checked with
        ''' IsNull before this getter is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Audit-style Date pair shared with the other rows. A null cell throws on read, and
        ''' Nothing written becomes Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text counterpart of KeyInDate; it reads and writes without conversion beyond CType to
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCommonHolidayCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCountryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for country rows. It is assigned only in the constructor below, so a row
        ''' stays bound to the table it was built for.
        ''' </summary>
        Private tableaaDORDAVIOCountryCalsavo As aaDORDAVIOCountryCalsavoDataTable
        
        ''' <summary>
        ''' Runs when the typed table materialises a row, whether new or loaded. The builder it
        ''' receives is what makes Me.Table valid after the base call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the owning table is of another type, this cast throws and construction fails. A
            ' row that finishes construction therefore always holds its typed table here.
            Me.tableaaDORDAVIOCountryCalsavo = CType(Me.Table,aaDORDAVIOCountryCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' String key read the same way as the qCountryID properties on the city, state, holiday
        ''' and currency rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCountryCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCountryCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Display text for the country; a DBNull cell makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountryName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCountryCalsavo.CountryNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCountryCalsavo.CountryNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CalendarTemplate is an Integer with no range check on the row. Any value from
        ''' -2147483648 to 2147483647 that the column accepts is stored and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalendarTemplate() As Integer
            Get
                ' If the cell held a fractional number, CType to Integer rounds half to even: a
                ' stored 2.5 reads as 2 and 3.5 as 4. A DBNull still throws.
                Return CType(Me(Me.tableaaDORDAVIOCountryCalsavo.CalendarTemplateColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCountryCalsavo.CalendarTemplateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Date. Callers cannot distinguish "never set" from a real value unless they
        ''' test IsNull on the column first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCountryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCountryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same text audit field as on the other rows, written through the indexer with the usual
        ''' column validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCountryCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCountryCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIODataTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for data-type rows, cast once in the constructor and never reassigned.
        ''' </summary>
        Private tableaaDORDAVIODataTypeCalsavo As aaDORDAVIODataTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor must complete before Me.Table is read; the cast then ties this
            ' row to aaDORDAVIODataTypeCalsavoDataTable for its lifetime.
            Me.tableaaDORDAVIODataTypeCalsavo = CType(Me.Table,aaDORDAVIODataTypeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qDataType is a Short, so values are limited to -32768 through 32767. A caller holding a
        ''' larger number must narrow it to Short before passing it in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDataType() As Short
            Get
                ' CType to Short narrows the stored value. A DBNull cell throws
                ' InvalidCastException rather than yielding 0.
                Return CType(Me(Me.tableaaDORDAVIODataTypeCalsavo.qDataTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIODataTypeCalsavo.qDataTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text description paired with the numeric qDataType, with no conversion beyond String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataTypeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIODataTypeCalsavo.DataTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIODataTypeCalsavo.DataTypeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws on DBNull; Nothing written in becomes Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIODataTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIODataTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, stored and returned as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIODataTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIODataTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOHolidayCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for holiday rows; this class is the only place it is set, in the
        ''' constructor.
        ''' </summary>
        Private tableaaDORDAVIOHolidayCalsavo As aaDORDAVIOHolidayCalsavoDataTable
        
        ''' <summary>
        ''' Reached only through the table's row creation, since the DataRowBuilder it needs comes
        ''' from DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException for any table other than
            ' aaDORDAVIOHolidayCalsavoDataTable.
            Me.tableaaDORDAVIOHolidayCalsavo = CType(Me.Table,aaDORDAVIOHolidayCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' String code for the holiday; the row adds no format or uniqueness check of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qHolidayCodeID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.qHolidayCodeIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.qHolidayCodeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description text; reading a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.HolidayDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.HolidayDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row carries both qStateID and qCountryID as Strings, so it can be matched against
        ''' state and country rows using plain string comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStateID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.qStateIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.qStateIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HolidayDate is a real Date, unlike the String ComHolidayDate on
        ''' aaDORDAVIOCommonHolidayCalsavoRow, so comparisons and sorting follow calendar order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDate() As Date
            Get
                ' CType to Date throws on DBNull. Because the result is a value type, it is never
                ' Nothing.
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.HolidayDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.HolidayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String country key, the same type used on every row class that has this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing passed to the setter arrives as Date.MinValue, not as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, read with CType to String; it throws on DBNull like the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOHolidayCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOHolidayCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOLanguageCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for language rows, fixed at construction.
        ''' </summary>
        Private tableaaDORDAVIOLanguageCalsavo As aaDORDAVIOLanguageCalsavoDataTable
        
        ''' <summary>
        ''' Like the other row constructors, callable only inside the assembly, with a builder
        ''' supplied by the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row can use its typed columns only after this cast succeeds; a mismatched table
            ' makes it throw.
            Me.tableaaDORDAVIOLanguageCalsavo = CType(Me.Table,aaDORDAVIOLanguageCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' String identifier for the language, stored without transformation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLanguageID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOLanguageCalsavo.qLanguageIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOLanguageCalsavo.qLanguageIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Display text; DBNull throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LanguageName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOLanguageCalsavo.LanguageNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOLanguageCalsavo.LanguageNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Date with the same Date.MinValue and DBNull behaviour as the other
        ''' KeyInDate properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOLanguageCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOLanguageCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, written through the indexer so column validation and change events apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOLanguageCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOLanguageCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOStateCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for state rows, assigned only in the constructor.
        ''' </summary>
        Private tableaaDORDAVIOStateCalsavo As aaDORDAVIOStateCalsavoDataTable
        
        ''' <summary>
        ''' The typed table creates this row; the builder argument is what ties the row to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws for any owner other than aaDORDAVIOStateCalsavoDataTable, so the properties
            ' below always see a typed table.
            Me.tableaaDORDAVIOStateCalsavo = CType(Me.Table,aaDORDAVIOStateCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' String state key, the same type as qStateID on the city and holiday rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStateID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStateCalsavo.qStateIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStateCalsavo.qStateIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' State display name; a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStateCalsavo.StateNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStateCalsavo.StateNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Links the state to a country by the String key used throughout these rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStateCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStateCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell throws on read; Nothing written becomes Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOStateCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStateCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, returned through CType to String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStateCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStateCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOCurrencyCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This lookup row carries only a code and a name, the same pair that opens
        ''' aaDORDAVIOCurrencyCalsavoRow, without its rounding, tolerance or KeyInDate/KeyInBy
        ''' columns.
        ''' </summary>
        Private tablepaaDORDAVIOCurrencyCalsavoLookUp As paaDORDAVIOCurrencyCalsavoLookUpDataTable
        
        ''' <summary>
        ''' Built by its table like the other rows; the builder makes Me.Table valid for the cast
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Same ordering rule: base construction first, then the cast, which throws if the row
            ' was built for a table that is not paaDORDAVIOCurrencyCalsavoLookUpDataTable.
            Me.tablepaaDORDAVIOCurrencyCalsavoLookUp = CType(Me.Table,paaDORDAVIOCurrencyCalsavoLookUpDataTable)
        End Sub
        
        ''' <summary>
        ''' Same String code type as qCurrencyCode on aaDORDAVIOCurrencyCalsavoRow, so codes can be
        ''' compared between the two directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                ' Throws on DBNull; no empty-string fallback.
                Return CType(Me(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name text paired with the code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyName() As String
            Get
                ' CType to String on the stored Object; a null cell throws.
                Return CType(Me(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.CurrencyNameColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOCurrencyCalsavoLookUp.CurrencyNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pDynamicLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' pDynamicLookUpRow declares no column properties. Its cells can be reached only through
        ''' the inherited DataRow indexer, by column name, index or DataColumn.
        ''' </summary>
        Private tablepDynamicLookUp As pDynamicLookUpDataTable
        
        ''' <summary>
        ''' The constructor does no more than bind the row to pDynamicLookUpDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table reference is kept even though no property here reads it.
            Me.tablepDynamicLookUp = CType(Me.Table,pDynamicLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOSectorKLSECalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for sector rows, set once in the constructor.
        ''' </summary>
        Private tableaaDORDAVIOSectorKLSECalsavo As aaDORDAVIOSectorKLSECalsavoDataTable
        
        ''' <summary>
        ''' Created through its table's row builder, like the other rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws if the owner is not aaDORDAVIOSectorKLSECalsavoDataTable.
            Me.tableaaDORDAVIOSectorKLSECalsavo = CType(Me.Table,aaDORDAVIOSectorKLSECalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qKLSESector is a Short, limited to -32768 through 32767, in the same way as qDataType on
        ''' the data-type row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                ' Narrowing CType to Short; a DBNull cell throws instead of returning 0.
                Return CType(Me(Me.tableaaDORDAVIOSectorKLSECalsavo.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSectorKLSECalsavo.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sector display name as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SectorName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSectorKLSECalsavo.SectorNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSectorKLSECalsavo.SectorNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null cell throws on read; Nothing written becomes Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSectorKLSECalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSectorKLSECalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text field shared with the other rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSectorKLSECalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSectorKLSECalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOCurrencyCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table for currency rows, fixed when the row is constructed.
        ''' </summary>
        Private tableaaDORDAVIOCurrencyCalsavo As aaDORDAVIOCurrencyCalsavoDataTable
        
        ''' <summary>
        ''' Only the table, by supplying a DataRowBuilder, constructs these rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A mismatched owner makes this cast throw, so a constructed row always has its typed
            ' table.
            Me.tableaaDORDAVIOCurrencyCalsavo = CType(Me.Table,aaDORDAVIOCurrencyCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' String currency code, the same type as on the lookup row
        ''' paaDORDAVIOCurrencyCalsavoLookUpRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Display name of the currency; a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.CurrencyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.CurrencyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ties the currency to a country by the shared String key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RoundOption is an Integer with no check on the row; any Integer the column accepts is
        ''' stored and returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundOption() As Integer
            Get
                ' If the cell held a fractional value, CType to Integer rounds half to even, so
                ' 2.5 reads as 2. DBNull throws.
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.RoundOptionColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.RoundOptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RoundDecPoint is an unchecked Integer. A negative value is accepted by the property just
        ''' as a positive one is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundDecPoint() As Integer
            Get
                ' Same Integer conversion and DBNull rule as RoundOption.
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.RoundDecPointColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.RoundDecPointColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettTolerance is a Double, so a value such as 0.1 is held as the nearest binary
        ''' fraction. Equality tests against computed amounts can therefore miss by a tiny margin.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettTolerance() As Double
            Get
                ' CType to Double; a DBNull cell throws rather than returning 0.
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.SettToleranceColumn),Double)
            End Get
            Set
                ' The Double is written through the indexer, where the column's own data type
                ' decides how it is stored.
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.SettToleranceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-nullable Date; test IsNull before reading a row that may lack it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text field; it throws on DBNull like every other getter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOCurrencyCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOCurrencyCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StockViewDropListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Construction binds the row to its table. After the base call, Me.Table is cast to
        ''' StockViewDropListDataTable and stored in tableStockViewDropList.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException for any owner other than
            ' StockViewDropListDataTable, so construction fails instead of leaving a row with the
            ' wrong table type.
            Me.tableStockViewDropList = CType(Me.Table,StockViewDropListDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
