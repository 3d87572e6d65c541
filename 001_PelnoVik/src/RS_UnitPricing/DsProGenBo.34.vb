' Holds part of a typed DataTable whose rows carry position, identifier and booking fields: column
' accessors, row creation and removal, schema setup and typed change events. InitClass creates the
' columns in a fixed order and sets their types, lengths, null rules and read-only flags, while
' InitVars rebinds the column fields by name after Clone. New rows come from NewRow, which the
' NewRowFromBuilder override turns into typed rows; they are filled through ItemArray and then
' added to Rows. Adding, changing or deleting a row runs the base change handlers, and the
' overrides here re-raise each one as a typed event.
Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns the stored DataColumn object for the fourth booking group's type field
            ''' rather than looking it up by name each time. The field is set by InitClass or
            ''' InitVars; if InitVars finds no column of that name, this returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_4
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column accessors, this returns the cached field, so it reflects
            ''' whatever InitVars last bound for this table instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_4
                End Get
            End Property
            
            ''' <summary>
            ''' The column behind this accessor is a String with MaxLength 1, like the rest of the
            ''' second to fourth booking groups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_4
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached column; in this fourth group the price is stored as a String,
            ''' unlike the Decimal BOOK_PRICE column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_4
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached column; the fourth group's value is a one-character String, while
            ''' BOOK_VALUE is a non-null Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_4
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this out of designer property grids. The count is taken
            ''' straight from Rows, so rows marked Deleted but not yet accepted are still counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in the Rows collection, whatever its row state.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows; an index outside 0 to Count - 1 fails inside Rows, before
            ''' the cast is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
                Get
                    ' The cast holds because NewRowFromBuilder is the only source of rows for this
                    ' table.
                    Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handler runs, before a change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanging As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handler runs, once a change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanged As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, including deletions done by
            ''' Removesp_CYSATIX_DailyPositionRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleting As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleted As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built, for example with
            ''' Newsp_CYSATIX_DailyPositionRow. Rows.Add fails if the row is already in this table,
            ''' belongs to another table, breaks a MaxLength limit or still holds DBNull in a
            ''' non-null column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
                ' Adding the row raises the Changing and Changed events through the overrides
                ' below.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column, in column order. Decimal
            ''' arguments cannot be Nothing: VB turns Nothing into 0, so a missing POS_FACE is
            ''' stored as 0 rather than rejected. A String argument of Nothing becomes a null entry
            ''' in the array, which ItemArray treats as no value, so that column stays DBNull.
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
                ' The new row is detached here, so assigning its read-only columns is still
                ' allowed.
                Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
                ' The element order must match the order in which InitClass adds the columns;
                ' swapping two String arguments would silently store each value in the other's
                ' column.
                Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
                ' ItemArray is set before Rows.Add because most columns are ReadOnly, which blocks
                ' changes only once the row belongs to the table. Each element is checked against
                ' its column's type and MaxLength; for example, a two-character CLIENT_ID fails
                ' here before the row is added.
                rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
                ' The add is where the non-null rule on POS_CUR_PAR, POS_FACE and BOOK_VALUE is
                ' enforced, and where the Changing and Changed events fire.
                Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
                ' The caller gets back the same row that is now in the table, so after this only
                ' its three writable columns can still be changed.
                Return rowsp_CYSATIX_DailyPositionRow
            End Function
            
            ''' <summary>
            ''' Copies the schema without the rows and returns the copy as this typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, which is why this
                ' cast to the typed class succeeds.
                Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
                ' Rebinds the clone's column fields to the clone's own columns, looked up by name,
                ' so its typed accessors return the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a fresh table, for example in Clone, so the
            ''' copy is of this typed class and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_CYSATIX_DailyPositionDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name in this table's Columns. A
            ''' name lookup that finds nothing returns Nothing, which leaves that field Nothing
            ''' without raising an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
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
            ''' Builds the schema. Each column is created and added first, and the length, null and
            ''' read-only constraints are set afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls here fixes each column's ordinal. ItemArray
                ' in Addsp_CYSATIX_DailyPositionRow depends on that order.
                Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns take their ordinals in the order they are added: ISIN is 0, POS_CUR_PAR
                ' is 1, and so on up to BOOK_VALUE_4 at 28.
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
                ' BOOK_FX_RATE holds whole numbers only. With Option Strict Off, a fractional rate
                ' passed to Addsp_CYSATIX_DailyPositionRow is rounded to the nearest even integer: 1.5
                ' becomes 2 and 2.5 also becomes 2.
                Me.columnBOOK_FX_RATE = New Global.System.Data.DataColumn("BOOK_FX_RATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_FX_RATE)
                Me.columnCUSIP = New Global.System.Data.DataColumn("CUSIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCUSIP)
                Me.columnCLIENT_ID = New Global.System.Data.DataColumn("CLIENT_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLIENT_ID)
                Me.columnBOOK_DATE = New Global.System.Data.DataColumn("BOOK_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_DATE)
                ' BOOK_PRICE is Decimal but read-only and nullable, unlike BOOK_VALUE, which is
                ' writable and non-null.
                Me.columnBOOK_PRICE = New Global.System.Data.DataColumn("BOOK_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_PRICE)
                Me.columnBOOK_YIELD = New Global.System.Data.DataColumn("BOOK_YIELD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_YIELD)
                Me.columnBOOK_TYPE = New Global.System.Data.DataColumn("BOOK_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_TYPE)
                Me.columnBOOK_VALUE = New Global.System.Data.DataColumn("BOOK_VALUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOOK_VALUE)
                ' From here on, every column of the second to fourth booking groups is a String,
                ' whatever its name suggests.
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
                ' ISIN accepts strings of up to 50 characters; a longer value is rejected when it
                ' is assigned, not truncated.
                Me.columnISIN.ReadOnly = true
                Me.columnISIN.MaxLength = 50
                ' The three non-null columns are exactly the three writable ones. A row from
                ' Newsp_CYSATIX_DailyPositionRow holds DBNull in them until they are set, and adding
                ' it in that state fails.
                Me.columnPOS_CUR_PAR.AllowDBNull = false
                Me.columnPOS_DATE.ReadOnly = true
                ' POS_DATE is a String limited to 8 characters, so a 9-character value fails on
                ' assignment.
                Me.columnPOS_DATE.MaxLength = 8
                Me.columnPOS_FACE.AllowDBNull = false
                Me.columnSEDOL.ReadOnly = true
                Me.columnSEDOL.MaxLength = 50
                Me.columnPORTFOLIO.ReadOnly = true
                Me.columnPORTFOLIO.MaxLength = 50
                ' BOOK_FX_RATE has no MaxLength because MaxLength applies only to String columns.
                Me.columnBOOK_FX_RATE.ReadOnly = true
                Me.columnCUSIP.ReadOnly = true
                Me.columnCUSIP.MaxLength = 50
                Me.columnCLIENT_ID.ReadOnly = true
                ' CLIENT_ID holds at most one character; a two-character value fails when the row
                ' is filled.
                Me.columnCLIENT_ID.MaxLength = 1
                Me.columnBOOK_DATE.ReadOnly = true
                Me.columnBOOK_DATE.MaxLength = 8
                Me.columnBOOK_PRICE.ReadOnly = true
                Me.columnBOOK_YIELD.ReadOnly = true
                ' BOOK_YIELD is stored as text of up to 16 characters, not as a number.
                Me.columnBOOK_YIELD.MaxLength = 16
                Me.columnBOOK_TYPE.ReadOnly = true
                ' BOOK_TYPE holds up to 4 characters, while the numbered BOOK_TYPE columns hold
                ' only 1.
                Me.columnBOOK_TYPE.MaxLength = 4
                Me.columnBOOK_VALUE.AllowDBNull = false
                Me.columnBOOK_TYPE_2.ReadOnly = true
                ' Every String column in the second to fourth booking groups is limited to one
                ' character. Any longer value passed to Addsp_CYSATIX_DailyPositionRow makes the
                ' ItemArray assignment fail.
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
                ' Every column that is neither non-null nor Decimal has been marked read-only by
                ' this point, so after a row is added only POS_CUR_PAR, POS_FACE and BOOK_VALUE
                ' can still change.
                Me.columnBOOK_VALUE_4.MaxLength = 1
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_CYSATIX_DailyPositionRow() As sp_CYSATIX_DailyPositionRow
                ' The returned row is detached. It is not counted or raised in events until it is
                ' passed to Addsp_CYSATIX_DailyPositionRow, and its non-null decimal columns must be
                ' set first.
                Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row made by NewRow comes from here, so every row in this table is a
                ' sp_CYSATIX_DailyPositionRow. The casts in Item, Newsp_CYSATIX_DailyPositionRow and the
                ' event overrides depend on that.
                Return New sp_CYSATIX_DailyPositionRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so the row arrays it builds are of
            ''' this typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_CYSATIX_DailyPositionRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the untyped RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action tells handlers what kind of change was made, such as an add or a change
                ' to values.
                RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed; a handler that throws stops the change, and the
            ''' row keeps its earlier values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this is raised the row is in the Deleted state, so reading its current
            ''' values from a handler fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the delete, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleting(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row outright rather than marking it Deleted; this raises the Deleting
            ''' and Deleted events and lowers Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
                ' A row that is not in this table makes Rows.Remove fail.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
