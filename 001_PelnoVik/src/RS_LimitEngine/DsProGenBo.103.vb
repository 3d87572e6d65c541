' Holds one typed table of daily position rows inside the DsProGenBo data set, with 29 columns:
' identifiers, position amounts and dates, and four numbered groups of book columns. InitClass
' creates the columns in a fixed order and sets their type, read-only, null and length rules.
' InitVars rebinds the column fields by name for a copy made by Clone, so the typed column
' properties point at that copy's columns. Every row is built through NewRowFromBuilder, which is
' why Item, the add methods and the four event overrides can cast rows to
' sp_CYSATIX_DailyPositionRow. Each row event goes to the base DataTable first and then is raised
' again as a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
        
        ''' <summary>
        ''' Returns the column field that InitClass or InitVars last assigned, so it can be used
        ''' with the row indexer or with DataColumn-based calls such as IsNull instead of a column
        ''' name string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
            Get
                ' On a table made by Clone this is the copy's own BOOK_TYPE_4 column, because
                ' Clone runs InitVars; it is not the original table's column object.
                Return Me.columnBOOK_TYPE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_DATE_4 is a String column limited to one character, like every column of the second
        ''' to fourth book groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_4
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other numbered BOOK_YIELD columns, this is String-typed and read-only once its
        ''' row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_PRICE_4 is stored as String, while the first BOOK_PRICE column is Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_VALUE_4 is a String column and, unlike BOOK_VALUE, it accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_4
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but whose deletion has not been
        ''' accepted, so the number can be larger than the rows a caller can read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by position in Rows, so positions shift after Removesp_CYSATIX_DailyPositionRow.
        ''' A position outside 0 to Count - 1 makes the row collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table an
                ' sp_CYSATIX_DailyPositionRow. A row marked Deleted is still returned, and reading
                ' its current values throws.
                Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' The row must come from this table's Newsp_CYSATIX_DailyPositionRow and must not already
            ' belong to a table. Rows.Add also throws if a non-null column still holds DBNull.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from 29 values in the same order as the columns created by InitClass, adds
        ''' it and returns it. Since the row is still detached when its values are set, read-only
        ''' columns can be filled here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_CYSATIX_DailyPositionRow( _
                    ByVal ISIN As String,  _
                    ByVal POS_CUR_PAR As Decimal,  _
                    ByVal POS_DATE As String,  _
                    ByVal POS_FACE As Decimal,  _
                    ByVal SEDOL As String,  _
                    ByVal PORTFOLIO As String,  _
                    ByVal BOOK_FX_RATE As Integer,  _
                    ByVal CUSIP As String,  _
                    ByVal CLIENT_ID As String,  _
                    ByVal BOOK_DATE As String,  _
                    ByVal BOOK_PRICE As Decimal,  _
                    ByVal BOOK_YIELD As String,  _
                    ByVal BOOK_TYPE As String,  _
                    ByVal BOOK_VALUE As Decimal,  _
                    ByVal BOOK_TYPE_2 As String,  _
                    ByVal BOOK_DATE_2 As String,  _
                    ByVal BOOK_YIELD_2 As String,  _
                    ByVal BOOK_PRICE_2 As String,  _
                    ByVal BOOK_VALUE_2 As String,  _
                    ByVal BOOK_TYPE_3 As String,  _
                    ByVal BOOK_DATE_3 As String,  _
                    ByVal BOOK_YIELD_3 As String,  _
                    ByVal BOOK_PRICE_3 As String,  _
                    ByVal BOOK_VALUE_3 As String,  _
                    ByVal BOOK_TYPE_4 As String,  _
                    ByVal BOOK_DATE_4 As String,  _
                    ByVal BOOK_YIELD_4 As String,  _
                    ByVal BOOK_PRICE_4 As String,  _
                    ByVal BOOK_VALUE_4 As String) As sp_CYSATIX_DailyPositionRow
            ' NewRow gives a detached row that already has this table's schema, and
            ' NewRowFromBuilder makes the cast valid.
            Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            ' Array positions must match column positions. The seventh value, BOOK_FX_RATE, goes
            ' into the seventh column, which is Integer. Reordering columns in InitClass without
            ' changing this array would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
            ' Setting ItemArray checks each value against its column. For example a CLIENT_ID of
            ' "AB" exceeds MaxLength 1 and throws before the row is ever added.
            rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, so the typed events below
            ' fire for this row.
            Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
            ' The returned row is attached, so its read-only columns can no longer be assigned;
            ' only POS_CUR_PAR, POS_FACE and BOOK_VALUE stay editable.
            Return rowsp_CYSATIX_DailyPositionRow
        End Function
        
        ''' <summary>
        ''' Copies the schema and rebinds the typed column fields to the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why this cast
            ' holds.
            Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
            ' Without this step the column properties of the copy would not be bound by name to
            ' the copy's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable creates its copies through this method, which is why the cast in Clone to
            ' sp_CYSATIX_DailyPositionDataTable succeeds.
            Return New sp_CYSATIX_DailyPositionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing when no column has that name, so a schema without one
            ' of these columns leaves its property returning Nothing instead of failing here.
            Me.columnISIN = MyBase.Columns("ISIN")
            Me.columnPOS_CUR_PAR = MyBase.Columns("POS_CUR_PAR")
            Me.columnPOS_DATE = MyBase.Columns("POS_DATE")
            Me.columnPOS_FACE = MyBase.Columns("POS_FACE")
            Me.columnSEDOL = MyBase.Columns("SEDOL")
            Me.columnPORTFOLIO = MyBase.Columns("PORTFOLIO")
            Me.columnBOOK_FX_RATE = MyBase.Columns("BOOK_FX_RATE")
            Me.columnCUSIP = MyBase.Columns("CUSIP")
            Me.columnCLIENT_ID = MyBase.Columns("CLIENT_ID")
            Me.columnBOOK_DATE = MyBase.Columns("BOOK_DATE")
            Me.columnBOOK_PRICE = MyBase.Columns("BOOK_PRICE")
            Me.columnBOOK_YIELD = MyBase.Columns("BOOK_YIELD")
            Me.columnBOOK_TYPE = MyBase.Columns("BOOK_TYPE")
            Me.columnBOOK_VALUE = MyBase.Columns("BOOK_VALUE")
            Me.columnBOOK_TYPE_2 = MyBase.Columns("BOOK_TYPE_2")
            Me.columnBOOK_DATE_2 = MyBase.Columns("BOOK_DATE_2")
            Me.columnBOOK_YIELD_2 = MyBase.Columns("BOOK_YIELD_2")
            Me.columnBOOK_PRICE_2 = MyBase.Columns("BOOK_PRICE_2")
            Me.columnBOOK_VALUE_2 = MyBase.Columns("BOOK_VALUE_2")
            Me.columnBOOK_TYPE_3 = MyBase.Columns("BOOK_TYPE_3")
            Me.columnBOOK_DATE_3 = MyBase.Columns("BOOK_DATE_3")
            Me.columnBOOK_YIELD_3 = MyBase.Columns("BOOK_YIELD_3")
            Me.columnBOOK_PRICE_3 = MyBase.Columns("BOOK_PRICE_3")
            Me.columnBOOK_VALUE_3 = MyBase.Columns("BOOK_VALUE_3")
            Me.columnBOOK_TYPE_4 = MyBase.Columns("BOOK_TYPE_4")
            Me.columnBOOK_DATE_4 = MyBase.Columns("BOOK_DATE_4")
            Me.columnBOOK_YIELD_4 = MyBase.Columns("BOOK_YIELD_4")
            Me.columnBOOK_PRICE_4 = MyBase.Columns("BOOK_PRICE_4")
            ' Every name looked up here must match a name that InitClass adds, or the matching
            ' property stays unbound.
            Me.columnBOOK_VALUE_4 = MyBase.Columns("BOOK_VALUE_4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that ItemArray and Addsp_CYSATIX_DailyPositionRow rely
            ' on. MappingType.Element writes each one as a child element when the data set is
            ' serialised to XML.
            Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add throws if a column named ISIN is already present, so InitClass only
            ' works on a table that does not have these columns yet.
            MyBase.Columns.Add(Me.columnISIN)
            ' POS_CUR_PAR is one of the four Decimal columns, with POS_FACE, BOOK_PRICE and
            ' BOOK_VALUE. Strings hold the dates and identifiers.
            Me.columnPOS_CUR_PAR = New Global.System.Data.DataColumn("POS_CUR_PAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOS_CUR_PAR)
            Me.columnPOS_DATE = New Global.System.Data.DataColumn("POS_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOS_DATE)
            Me.columnPOS_FACE = New Global.System.Data.DataColumn("POS_FACE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOS_FACE)
            Me.columnSEDOL = New Global.System.Data.DataColumn("SEDOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDOL)
            Me.columnPORTFOLIO = New Global.System.Data.DataColumn("PORTFOLIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORTFOLIO)
            ' BOOK_FX_RATE is the only Integer column, so a caller holding a fractional rate must
            ' convert it before storing.
            Me.columnBOOK_FX_RATE = New Global.System.Data.DataColumn("BOOK_FX_RATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_FX_RATE)
            Me.columnCUSIP = New Global.System.Data.DataColumn("CUSIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSIP)
            Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ID)
            Me.columnBOOK_DATE = New Global.System.Data.DataColumn("BOOK_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_DATE)
            Me.columnBOOK_PRICE = New Global.System.Data.DataColumn("BOOK_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_PRICE)
            Me.columnBOOK_YIELD = New Global.System.Data.DataColumn("BOOK_YIELD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_YIELD)
            Me.columnBOOK_TYPE = New Global.System.Data.DataColumn("BOOK_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_TYPE)
            Me.columnBOOK_VALUE = New Global.System.Data.DataColumn("BOOK_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_VALUE)
            Me.columnBOOK_TYPE_2 = New Global.System.Data.DataColumn("BOOK_TYPE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_TYPE_2)
            Me.columnBOOK_DATE_2 = New Global.System.Data.DataColumn("BOOK_DATE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_DATE_2)
            Me.columnBOOK_YIELD_2 = New Global.System.Data.DataColumn("BOOK_YIELD_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_YIELD_2)
            ' From BOOK_TYPE_2 onward, all fifteen columns of the second to fourth book groups are
            ' String-typed, including the price and value ones.
            Me.columnBOOK_PRICE_2 = New Global.System.Data.DataColumn("BOOK_PRICE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_PRICE_2)
            Me.columnBOOK_VALUE_2 = New Global.System.Data.DataColumn("BOOK_VALUE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_VALUE_2)
            Me.columnBOOK_TYPE_3 = New Global.System.Data.DataColumn("BOOK_TYPE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_TYPE_3)
            Me.columnBOOK_DATE_3 = New Global.System.Data.DataColumn("BOOK_DATE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_DATE_3)
            Me.columnBOOK_YIELD_3 = New Global.System.Data.DataColumn("BOOK_YIELD_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_YIELD_3)
            Me.columnBOOK_PRICE_3 = New Global.System.Data.DataColumn("BOOK_PRICE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_PRICE_3)
            Me.columnBOOK_VALUE_3 = New Global.System.Data.DataColumn("BOOK_VALUE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_VALUE_3)
            Me.columnBOOK_TYPE_4 = New Global.System.Data.DataColumn("BOOK_TYPE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_TYPE_4)
            Me.columnBOOK_DATE_4 = New Global.System.Data.DataColumn("BOOK_DATE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_DATE_4)
            Me.columnBOOK_YIELD_4 = New Global.System.Data.DataColumn("BOOK_YIELD_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_YIELD_4)
            Me.columnBOOK_PRICE_4 = New Global.System.Data.DataColumn("BOOK_PRICE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_PRICE_4)
            Me.columnBOOK_VALUE_4 = New Global.System.Data.DataColumn("BOOK_VALUE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_VALUE_4)
            ' After a row is in the table, assigning ISIN throws ReadOnlyException. Values come
            ' from NewRow-time setting or from loading.
            Me.columnISIN.ReadOnly = true
            ' MaxLength only applies to string columns. A 51-character ISIN makes the assignment
            ' throw ArgumentException.
            Me.columnISIN.MaxLength = 50
            ' POS_CUR_PAR, POS_FACE and BOOK_VALUE refuse DBNull. A row built with
            ' Newsp_CYSATIX_DailyPositionRow needs all three set before it is added, or the add
            ' throws.
            Me.columnPOS_CUR_PAR.AllowDBNull = false
            ' POS_DATE is a read-only string of at most 8 characters, so a 9-character value is
            ' refused on set.
            Me.columnPOS_DATE.ReadOnly = true
            Me.columnPOS_DATE.MaxLength = 8
            ' Together with POS_CUR_PAR and BOOK_VALUE, POS_FACE is one of only three columns that
            ' are neither read-only nor nullable. These three are the only values that can be
            ' changed on an attached row.
            Me.columnPOS_FACE.AllowDBNull = false
            Me.columnSEDOL.ReadOnly = true
            Me.columnSEDOL.MaxLength = 50
            Me.columnPORTFOLIO.ReadOnly = true
            Me.columnPORTFOLIO.MaxLength = 50
            ' BOOK_FX_RATE has no MaxLength because it is an Integer column, but it is still
            ' read-only.
            Me.columnBOOK_FX_RATE.ReadOnly = true
            Me.columnCUSIP.ReadOnly = true
            Me.columnCUSIP.MaxLength = 50
            Me.columnCLIENT_ID.ReadOnly = true
            ' CLIENT_ID fits a single character only; an empty string or DBNull also pass.
            Me.columnCLIENT_ID.MaxLength = 1
            Me.columnBOOK_DATE.ReadOnly = true
            Me.columnBOOK_DATE.MaxLength = 8
            ' BOOK_PRICE is read-only but, unlike BOOK_VALUE, it may hold DBNull.
            Me.columnBOOK_PRICE.ReadOnly = true
            Me.columnBOOK_YIELD.ReadOnly = true
            ' BOOK_YIELD is kept as text of up to 16 characters, even though BOOK_PRICE next to it
            ' is Decimal.
            Me.columnBOOK_YIELD.MaxLength = 16
            Me.columnBOOK_TYPE.ReadOnly = true
            ' BOOK_TYPE allows up to 4 characters, while BOOK_TYPE_2 to BOOK_TYPE_4 allow one.
            Me.columnBOOK_TYPE.MaxLength = 4
            ' BOOK_VALUE is the only column of the first book group that refuses DBNull and stays
            ' writable after the row is added.
            Me.columnBOOK_VALUE.AllowDBNull = false
            Me.columnBOOK_TYPE_2.ReadOnly = true
            ' Every column of the second to fourth book groups is limited to one character. For
            ' example a BOOK_PRICE_2 of "99.5" is four characters and is refused, so these columns
            ' can only hold a single character, an empty string or DBNull.
            Me.columnBOOK_TYPE_2.MaxLength = 1
            Me.columnBOOK_DATE_2.ReadOnly = true
            Me.columnBOOK_DATE_2.MaxLength = 1
            Me.columnBOOK_YIELD_2.ReadOnly = true
            Me.columnBOOK_YIELD_2.MaxLength = 1
            Me.columnBOOK_PRICE_2.ReadOnly = true
            Me.columnBOOK_PRICE_2.MaxLength = 1
            Me.columnBOOK_VALUE_2.ReadOnly = true
            Me.columnBOOK_VALUE_2.MaxLength = 1
            Me.columnBOOK_TYPE_3.ReadOnly = true
            Me.columnBOOK_TYPE_3.MaxLength = 1
            Me.columnBOOK_DATE_3.ReadOnly = true
            Me.columnBOOK_DATE_3.MaxLength = 1
            Me.columnBOOK_YIELD_3.ReadOnly = true
            Me.columnBOOK_YIELD_3.MaxLength = 1
            Me.columnBOOK_PRICE_3.ReadOnly = true
            Me.columnBOOK_PRICE_3.MaxLength = 1
            Me.columnBOOK_VALUE_3.ReadOnly = true
            Me.columnBOOK_VALUE_3.MaxLength = 1
            Me.columnBOOK_TYPE_4.ReadOnly = true
            Me.columnBOOK_TYPE_4.MaxLength = 1
            Me.columnBOOK_DATE_4.ReadOnly = true
            Me.columnBOOK_DATE_4.MaxLength = 1
            Me.columnBOOK_YIELD_4.ReadOnly = true
            Me.columnBOOK_YIELD_4.MaxLength = 1
            Me.columnBOOK_PRICE_4.ReadOnly = true
            Me.columnBOOK_PRICE_4.MaxLength = 1
            Me.columnBOOK_VALUE_4.ReadOnly = true
            ' This is the last of the fifteen one-character limits; all 29 columns now have their
            ' rules.
            Me.columnBOOK_VALUE_4.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_CYSATIX_DailyPositionRow() As sp_CYSATIX_DailyPositionRow
            ' The new row is detached and is not in Rows until it is passed to
            ' Addsp_CYSATIX_DailyPositionRow. Read-only columns can only be filled before then.
            Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates, through NewRow or while loading, comes from here. That
            ' is what lets Item, Newsp_CYSATIX_DailyPositionRow and the event overrides cast rows to
            ' sp_CYSATIX_DailyPositionRow.
            Return New sp_CYSATIX_DailyPositionRow(builder)
        End Function
        
        ''' <summary>
        ''' The base DataTable uses this type when it needs the row class without creating a row,
        ''' such as when it builds row arrays, so those rows can be cast to
        ''' sp_CYSATIX_DailyPositionRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the untyped DataTable event first, and the typed event follows.
            ' Its arguments are built only when a handler is attached;
            ' sp_CYSATIX_DailyPositionRowChangedEvent is the hidden field VB keeps for the event.
            MyBase.OnRowChanged(e)
            ' The check avoids building typed arguments when nothing is listening. The row cast is
            ' valid for the reason given at NewRowFromBuilder.
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by a handler of either the base
        ''' event or the typed event propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same pattern as OnRowChanged: the typed Changing event is raised only when a handler
            ' is attached, after the base handlers have run.
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row is marked Deleted, so handlers reading the row's current values
        ''' through e.Row get an exception; only the original version can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletedEvent) Is Nothing) Then
                ' The typed Deleted event carries the same row and action as the base event, just
                ' cast to sp_CYSATIX_DailyPositionRow.
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleting(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows at once, instead of marking it Deleted, and the deleting and
        ''' deleted overrides above fire for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' Removal shifts the positions of later rows, so indexes taken earlier through Item no
            ' longer point at the same rows.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
