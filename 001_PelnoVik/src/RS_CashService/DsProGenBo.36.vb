' Typed DataTable for the rows of the sp_CYSATIX_DailyPosition result. InitClass builds 29 columns
' in a fixed order, sets their types, length limits, null rules and read-only flags, and stores
' each DataColumn in a field that the ...Column properties return. InitVars looks those fields up
' again by name on a table that already has its columns, and Clone depends on that.
' NewRowFromBuilder creates every row as sp_CYSATIX_DailyPositionRow. Rows come in through the
' typed Add overloads or Rows.Add, and when a handler is subscribed, each change or delete is
' passed on as a typed event after the base handler runs.
Option Strict Off
Option Explicit On



Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
        
        ''' <summary>
        ''' Returns the field cached by InitClass or InitVars instead of looking the column up by
        ''' name each time. It can be passed to the row indexer or to Columns methods to reach
        ''' BOOK_TYPE_4 without a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_DATE_4 is a String column limited to one character, while BOOK_DATE allows eight.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_YIELD_4 is stored as text with a one-character limit, like BOOK_YIELD_2 and
        ''' BOOK_YIELD_3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_PRICE_4 is a String column, while BOOK_PRICE is Decimal. Values read through this
        ''' column are text and must be parsed before any arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_4
            End Get
        End Property
        
        ''' <summary>
        ''' BOOK_VALUE_4 allows DBNull and holds text, whereas BOOK_VALUE is a Decimal with
        ''' AllowDBNull false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_4
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose deletion has not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
            Get
                ' The index is zero-based and goes straight to Rows. With Count 3, index 3 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' Rows.Add throws ArgumentException if the row belongs to another table or is already
            ' in this one. It throws NoNullAllowedException if POS_CUR_PAR, POS_FACE or BOOK_VALUE
            ' still holds DBNull, so a row from Newsp_CYSATIX_DailyPositionRow needs those three
            ' set before it is added.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameters go into ItemArray by position, so their order must match the order in
        ''' which InitClass adds the columns. Moving a column there without moving its parameter
        ''' here puts values under the wrong names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ' Creates the row detached, so the read-only columns can still be filled through
            ' ItemArray below.
            Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            ' The Decimal and Integer parameters are value types, so POS_CUR_PAR, POS_FACE and
            ' BOOK_VALUE always get a number here, and Nothing passed for them becomes 0. String
            ' values longer than the column's MaxLength make the ItemArray assignment throw
            ' ArgumentException. For example, a BOOK_TYPE of "ABCDE" (5 characters) exceeds 4, and
            ' "12" for CLIENT_ID exceeds 1.
            Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
            ' An element that is Nothing counts as no value, so that column keeps the new row's
            ' default, which is DBNull here because InitClass sets no DefaultValue.
            rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
            ' Adding checks the constraints and raises RowChanging and RowChanged with Action Add.
            ' If any of these throws, the exception leaves the method and the row is not returned.
            Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
            ' The returned row is now attached, so its read-only columns can no longer be
            ' assigned.
            Return rowsp_CYSATIX_DailyPositionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema and constraints but no rows, and builds the new
            ' table through CreateInstance.
            Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
            ' Points the clone's column fields at the clone's own Columns collection, so its
            ' ...Column properties return its columns and not those of this table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy use this factory, so a copy is again an
            ' sp_CYSATIX_DailyPositionDataTable.
            Return New sp_CYSATIX_DailyPositionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns("name") returns Nothing when no column has that name. A column renamed in
            ' InitClass must be renamed here too, or its field and property become Nothing.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' This builds the schema. The add order sets each column's ordinal, and the ItemArray
            ' in Addsp_CYSATIX_DailyPositionRow depends on that order.
            Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add throws DuplicateNameException for a name already present, so InitClass
            ' can run only once on a given table. MappingType.Element writes each column as a
            ' child element in XML output.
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
            ' BOOK_FX_RATE is typed Integer, so it holds whole numbers only. The typed Add
            ' overload also takes it as Integer.
            Me.columnBOOK_FX_RATE = New Global.System.Data.DataColumn("BOOK_FX_RATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_FX_RATE)
            Me.columnCUSIP = New Global.System.Data.DataColumn("CUSIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSIP)
            Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT_ID)
            Me.columnBOOK_DATE = New Global.System.Data.DataColumn("BOOK_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_DATE)
            ' BOOK_PRICE is the only price column typed Decimal. BOOK_PRICE_2 through BOOK_PRICE_4
            ' are Strings.
            Me.columnBOOK_PRICE = New Global.System.Data.DataColumn("BOOK_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_PRICE)
            Me.columnBOOK_YIELD = New Global.System.Data.DataColumn("BOOK_YIELD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_YIELD)
            Me.columnBOOK_TYPE = New Global.System.Data.DataColumn("BOOK_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOK_TYPE)
            ' BOOK_VALUE is Decimal, while its numbered counterparts are Strings limited to one
            ' character.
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
            ' ReadOnly columns can still be filled before a row is added, as
            ' Addsp_CYSATIX_DailyPositionRow does. Once the row is in the table, assigning them throws
            ' ReadOnlyException.
            Me.columnISIN.ReadOnly = true
            ' MaxLength applies to String columns on every assignment. A 51-character ISIN throws
            ' ArgumentException.
            Me.columnISIN.MaxLength = 50
            ' POS_CUR_PAR is not read-only, so it stays editable after the row is added, but it
            ' can never be set to DBNull.
            Me.columnPOS_CUR_PAR.AllowDBNull = false
            Me.columnPOS_DATE.ReadOnly = true
            ' POS_DATE and BOOK_DATE are plain strings of at most eight characters. The column
            ' checks only the length, not whether the text forms a date.
            Me.columnPOS_DATE.MaxLength = 8
            ' POS_FACE, like POS_CUR_PAR and BOOK_VALUE, rejects DBNull and remains writable after
            ' the row is added.
            Me.columnPOS_FACE.AllowDBNull = false
            Me.columnSEDOL.ReadOnly = true
            Me.columnSEDOL.MaxLength = 50
            Me.columnPORTFOLIO.ReadOnly = true
            Me.columnPORTFOLIO.MaxLength = 50
            ' BOOK_FX_RATE has no MaxLength because that limit applies only to String columns.
            Me.columnBOOK_FX_RATE.ReadOnly = true
            Me.columnCUSIP.ReadOnly = true
            Me.columnCUSIP.MaxLength = 50
            Me.columnCLIENT_ID.ReadOnly = true
            ' CLIENT_ID accepts at most one character.
            Me.columnCLIENT_ID.MaxLength = 1
            Me.columnBOOK_DATE.ReadOnly = true
            Me.columnBOOK_DATE.MaxLength = 8
            Me.columnBOOK_PRICE.ReadOnly = true
            Me.columnBOOK_YIELD.ReadOnly = true
            ' BOOK_YIELD is text of up to 16 characters, not a number, so sorting or comparing it
            ' follows string order.
            Me.columnBOOK_YIELD.MaxLength = 16
            Me.columnBOOK_TYPE.ReadOnly = true
            Me.columnBOOK_TYPE.MaxLength = 4
            Me.columnBOOK_VALUE.AllowDBNull = false
            Me.columnBOOK_TYPE_2.ReadOnly = true
            ' Every column in groups 2 to 4 is read-only and limited to one character. For
            ' example, "1.5" for BOOK_PRICE_2 throws ArgumentException.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_CYSATIX_DailyPositionRow() As sp_CYSATIX_DailyPositionRow
            ' The new row is detached and belongs to no collection until
            ' Addsp_CYSATIX_DailyPositionRow or Rows.Add is called. Until then Count does not include
            ' it and the row events do not fire for it.
            Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, including rows from NewRow, comes from here. That is
            ' what makes the casts to sp_CYSATIX_DailyPositionRow elsewhere in this class valid.
            Return New sp_CYSATIX_DailyPositionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base uses this type when it creates arrays of rows, so the arrays returned by
            ' Select can be cast to sp_CYSATIX_DailyPositionRow arrays.
            Return GetType(sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so handlers on the plain RowChanged event see the change before
            ' the typed handlers do.
            MyBase.OnRowChanged(e)
            ' RaiseEvent does nothing when no handler is attached. The check only saves building
            ' the event arguments in that case.
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangedEvent) Is Nothing) Then
                ' The cast holds because NewRowFromBuilder creates every row of this table as
                ' sp_CYSATIX_DailyPositionRow.
                RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a handler here leaves the add or edit in progress, and the
            ' change is not applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is Deleted, and reading its current values throws
            ' DeletedRowInaccessibleException. Handlers must read it with DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting fires while the row's current values can still be read, so handlers that
            ' need them should use this event rather than Deleted.
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleting(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            ' Rows.Remove raises the Deleting and Deleted events and then drops the row
            ' completely, so no Deleted row remains for a later update to send. Row.Delete marks
            ' the row instead and keeps it in Rows until the changes are accepted.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
