' Defines part of a typed DataTable for rows from the sp_CYSATIX_DailyPositionDataTable result
' set, with 29 columns built in InitClass and exposed through typed column properties and a typed
' row indexer. Rows come from NewRow, which calls NewRowFromBuilder to make
' sp_CYSATIX_DailyPositionRow instances, so every cast to that row type in this class holds. A row
' is filled either through the 29-argument Add overload or by the caller before the one-argument
' Add. The column fields are shared state: InitClass creates them for a fresh table, and InitVars
' rebinds them by name after Clone. Each row event override runs the base DataTable handler first,
' then raises a typed event carrying the same row and action.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
        
        ''' <summary>
        ''' Returns the field bound in InitClass or InitVars, so after Clone it is the clone's own
        ''' column, not the source table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE_4
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this hands out the live DataColumn, so changing its
        ''' settings such as MaxLength or ReadOnly changes the table's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_YIELD_4 holds strings, and InitClass caps its MaxLength at 1, so a longer value is
        ''' refused when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_PRICE_4 is typed String here, unlike the first BOOK_PRICE column, which is Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_VALUE_4 is a read-only String column of MaxLength 1, while BOOK_VALUE is a Decimal
        ''' that may not be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_4
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids and designers. The value always equals
        ''' Rows.Count.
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
        ''' Default property, so table(i) returns the typed row at zero-based position i. An index
        ''' outside 0 to Count - 1 makes the Rows indexer throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
            Get
                ' The cast cannot fail, because NewRowFromBuilder makes every row of this table an
                ' sp_CYSATIX_DailyPositionRow.
                Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' The row must come from this table's NewRow or Newsp_CYSATIX_DailyPositionRow and must
            ' not already belong to a table. Otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The parameter order must match the column
        ''' order in InitClass, because the values are copied by position, not by name.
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
            ' NewRow gives a detached row whose fields hold each column's default. It goes through
            ' NewRowFromBuilder, so the cast holds.
            Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            ' Element k of this array lands in column k. For example, CLIENT_ID is the 9th element
            ' and the 9th column added in InitClass. Reordering parameters or columns without the
            ' other would put values in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
            ' The row is still detached here, and DataColumn.ReadOnly blocks changes only once a
            ' row belongs to the table, so the read-only columns can take their values now. A
            ' string longer than a column's MaxLength makes this assignment throw. For example, a
            ' CLIENT_ID of "AB" exceeds MaxLength 1.
            rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
            ' Adding runs the row-changing and row-changed handlers below with action Add. It also
            ' enforces AllowDBNull on POS_CUR_PAR, POS_FACE and BOOK_VALUE, which the Decimal
            ' parameters here always fill.
            Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
            ' The returned row is already attached, so any later change to one of its read-only
            ' columns will throw.
            Return rowsp_CYSATIX_DailyPositionRow
        End Function
        
        ''' <summary>
        ''' Copies the schema but no rows, and returns a table whose typed column properties point
        ''' at its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone makes the new instance through CreateInstance, so it is this typed
            ' table and the cast holds.
            Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
            ' Without this call, the clone's column fields would not refer to the clone's own
            ' DataColumn objects, and the typed properties would hand out the wrong columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new empty table of the same kind, as
        ''' in Clone, so clones stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_CYSATIX_DailyPositionDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by looking its name up in the table's Columns collection. A
        ''' name not present there yields Nothing, and the matching typed property then returns
        ''' Nothing. Names here must match those used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup by name rather than by position, so a table whose columns arrive in another
            ' order still binds each field correctly.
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
            Me.columnBOOK_VALUE_4 = MyBase.Columns("BOOK_VALUE_4")
        End Sub
        
        ''' <summary>
        ''' Creates the 29 columns in a fixed order, adds them to the table, then sets constraints.
        ''' That order is the order ItemArray and the 29-argument Add rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column an XML element, not an attribute, when the
            ' table is written or read as XML.
            Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN)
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
            ' BOOK_FX_RATE is typed Integer, so a fractional rate cannot be stored in it.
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
            ' From here on, only constraints are set. Most columns become read-only, and string
            ' columns get a maximum length. Columns set neither read-only nor non-null accept
            ' edits and DBNull.
            Me.columnISIN.ReadOnly = true
            Me.columnISIN.MaxLength = 50
            ' POS_CUR_PAR, POS_FACE and BOOK_VALUE are the only columns here marked non-null and
            ' are never set read-only, so they stay editable after the row is added. Adding a row
            ' with DBNull in any of them throws.
            Me.columnPOS_CUR_PAR.AllowDBNull = false
            Me.columnPOS_DATE.ReadOnly = true
            ' POS_DATE and BOOK_DATE are strings of at most 8 characters, so "12345678" fits and a
            ' 9-character value is refused.
            Me.columnPOS_DATE.MaxLength = 8
            Me.columnPOS_FACE.AllowDBNull = false
            Me.columnSEDOL.ReadOnly = true
            Me.columnSEDOL.MaxLength = 50
            Me.columnPORTFOLIO.ReadOnly = true
            Me.columnPORTFOLIO.MaxLength = 50
            Me.columnBOOK_FX_RATE.ReadOnly = true
            Me.columnCUSIP.ReadOnly = true
            Me.columnCUSIP.MaxLength = 50
            Me.columnCLIENT_ID.ReadOnly = true
            ' With MaxLength 1, CLIENT_ID accepts only empty or single-character strings.
            Me.columnCLIENT_ID.MaxLength = 1
            Me.columnBOOK_DATE.ReadOnly = true
            Me.columnBOOK_DATE.MaxLength = 8
            Me.columnBOOK_PRICE.ReadOnly = true
            Me.columnBOOK_YIELD.ReadOnly = true
            Me.columnBOOK_YIELD.MaxLength = 16
            Me.columnBOOK_TYPE.ReadOnly = true
            Me.columnBOOK_TYPE.MaxLength = 4
            Me.columnBOOK_VALUE.AllowDBNull = false
            ' Every _2, _3 and _4 BOOK column is a read-only String limited to one character, even
            ' where the first set of BOOK columns holds Decimal values.
            Me.columnBOOK_TYPE_2.ReadOnly = true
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
            Me.columnBOOK_VALUE_4.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_CYSATIX_DailyPositionRow() As sp_CYSATIX_DailyPositionRow
            ' The new row is detached. It stays outside the table until passed to
            ' Addsp_CYSATIX_DailyPositionRow.
            Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this override, and it is what makes every row of this table the
        ''' typed row class, so the casts elsewhere can be trusted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_CYSATIX_DailyPositionRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it builds arrays
        ''' of rows for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_CYSATIX_DailyPositionRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row has been added, changed, committed or rolled back. The base handler
        ''' goes first so the untyped RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' In Visual Basic, the hidden EventNameEvent field is Nothing when no handler is
            ' attached, so the typed event argument is only built when someone is listening.
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangedEvent) Is Nothing) Then
                ' e.Action tells handlers which kind of change happened, such as Add from the Add
                ' methods above.
                RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, so a handler that throws stops it. The base handler
        ''' runs first, then the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row is deleted, including through Removesp_CYSATIX_DailyPositionRow. The
        ''' row passed to handlers is in the Deleted state or already detached, so reading its
        ''' current values can throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a delete takes effect, while the row's values can still be read. An
        ''' exception from a handler prevents the delete.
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
        ''' Rows.Remove deletes and commits in one step, so the row leaves the table at once rather
        ''' than staying as Deleted. A later data-adapter update therefore sees no delete for it. A
        ''' row that is not in this table makes Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' This raises the deleting and deleted handlers above, in that order.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
