' Defines the daily-position table of the DsProGenBo dataset: its column schema, typed column and
' row access, row creation and removal, cloning, and typed change events. InitClass creates each
' DataColumn, adds it to Columns and keeps it in a field. InitVars later re-reads those fields by
' name from an existing Columns collection, which is why Clone calls it. NewRowFromBuilder makes
' every row the table creates the typed row class, so the casts in the indexer, Add overload and
' event overrides hold. Base DataTable row notifications are passed on as typed events, and only
' when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Returns the DataColumn kept in the field, so callers can read or write row values by
            ''' column object instead of by name. The field is set by InitClass and rebound by
            ''' InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_4
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as the other column properties; after Clone it returns the clone's own
            ''' column because InitVars rebinds the field by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_4
                End Get
            End Property
            
            ''' <summary>
            ''' BOOK_YIELD_4 is a String column in InitClass, read-only once a row is in the table,
            ''' with MaxLength 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_4
                End Get
            End Property
            
            ''' <summary>
            ''' Although the first-group BOOK_PRICE column is Decimal, this fourth-group price
            ''' column is declared as String with MaxLength 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_4
                End Get
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE_4 is a String column, read-only once a row is in the table, unlike the
            ''' first-group BOOK_VALUE, which is a writable non-null Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_4
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from designer property grids; the value is Rows.Count,
            ''' which still counts rows marked Deleted until AcceptChanges removes them.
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
            ''' Positional, zero-based access: for three rows, indexes 0 to 2 are valid and 3 is
            ''' rejected by Rows with an exception. The CType cannot fail because NewRowFromBuilder
            ''' makes every row in this table the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
                Get
                    Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is applied, carrying the typed row and the
            ''' DataRowAction of the pending change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanging As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the change is in place, for example after Add or
            ''' after a value is set on an attached row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanged As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row's current values can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleting As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been marked Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleted As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from Newsp_CYSATIX_DailyPositionRow on this table; a row that already
            ''' belongs to another table is refused.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
                ' Rows.Add checks the column rules from InitClass, such as the non-null
                ' POS_CUR_PAR, POS_FACE and BOOK_VALUE, and fires the Changing and Changed events
                ' with action Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Arguments map to columns by position, so
            ''' their order must match the order in which InitClass adds the columns.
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
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row holds and
                ' the row starts detached with the table's schema.
                Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
                ' 29 values for the 29 columns, in ordinal order; for example the seventh value,
                ' BOOK_FX_RATE, lands in column index 6. Swapping two same-typed arguments here
                ' would silently store values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
                ' Setting ItemArray assigns every column at once. A value that cannot be converted
                ' to its column type, or a string longer than that column's MaxLength (CLIENT_ID
                ' takes 1 character, so "AB" fails), throws here before the row joins the table.
                rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
                ' Only at this point does the row enter Rows, so the null checks on the three
                ' non-nullable columns run and the Add events fire.
                Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
                ' Returns the same instance, now attached, so the caller can keep using it without
                ' looking it up again.
                Return rowsp_CYSATIX_DailyPositionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows, so the result is this typed class with an empty Rows.
                Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
                ' Rebinds the clone's column fields to the columns in its own Columns collection;
                ' without it the typed column properties of the clone are not tied to the clone's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base operations that create a table of the same kind, such as Clone,
                ' produce this typed table instead of a plain DataTable.
                Return New sp_CYSATIX_DailyPositionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name, so every name here must match the name given in
                ' InitClass exactly; a name that is not found leaves the field Nothing instead of
                ' throwing.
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls fixes the column ordinals that the many-argument Add
                ' overload relies on. MappingType.Element writes each column as a child element
                ' when the table is serialized to XML.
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
                ' BOOK_FX_RATE is typed Integer, so a fractional value passed through ItemArray is
                ' converted to a whole number rather than kept as a decimal.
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
                ' A ReadOnly column may be set while the row is still detached, but once the row
                ' is in the table its value can no longer be changed; this holds for most columns
                ' below.
                Me.columnISIN.ReadOnly = true
                ' A string longer than 50 characters is refused when assigned.
                Me.columnISIN.MaxLength = 50
                ' POS_CUR_PAR is writable but non-null, and a new row starts with DBNull here, so
                ' it must be set before Add or Add throws.
                Me.columnPOS_CUR_PAR.AllowDBNull = false
                Me.columnPOS_DATE.ReadOnly = true
                ' Up to eight characters: an eight-character string fits, a nine-character one is
                ' refused.
                Me.columnPOS_DATE.MaxLength = 8
                ' POS_FACE, like POS_CUR_PAR and BOOK_VALUE, is a non-null writable Decimal and
                ' needs a value before the row is added.
                Me.columnPOS_FACE.AllowDBNull = false
                Me.columnSEDOL.ReadOnly = true
                Me.columnSEDOL.MaxLength = 50
                Me.columnPORTFOLIO.ReadOnly = true
                Me.columnPORTFOLIO.MaxLength = 50
                Me.columnBOOK_FX_RATE.ReadOnly = true
                Me.columnCUSIP.ReadOnly = true
                Me.columnCUSIP.MaxLength = 50
                Me.columnCLIENT_ID.ReadOnly = true
                ' CLIENT_ID takes a single character at most.
                Me.columnCLIENT_ID.MaxLength = 1
                Me.columnBOOK_DATE.ReadOnly = true
                Me.columnBOOK_DATE.MaxLength = 8
                Me.columnBOOK_PRICE.ReadOnly = true
                Me.columnBOOK_YIELD.ReadOnly = true
                ' BOOK_YIELD is stored as a string of up to 16 characters, not as a number.
                Me.columnBOOK_YIELD.MaxLength = 16
                Me.columnBOOK_TYPE.ReadOnly = true
                ' BOOK_TYPE allows up to four characters.
                Me.columnBOOK_TYPE.MaxLength = 4
                ' BOOK_VALUE is the last of the three non-nullable columns; together with
                ' POS_CUR_PAR and POS_FACE it is the only column left writable after Add.
                Me.columnBOOK_VALUE.AllowDBNull = false
                Me.columnBOOK_TYPE_2.ReadOnly = true
                ' From here the second, third and fourth BOOK groups are all String columns,
                ' read-only once added, each limited to one character.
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
                ' With this line every column has its constraints; InitVars does not repeat these
                ' settings, it only rebinds fields to columns that already carry them.
                Me.columnBOOK_VALUE_4.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. It is not in Rows until passed to
            ''' Addsp_CYSATIX_DailyPositionRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CYSATIX_DailyPositionRow() As sp_CYSATIX_DailyPositionRow
                ' All columns start as DBNull, so the caller must set POS_CUR_PAR, POS_FACE and
                ' BOOK_VALUE before passing the row to Addsp_CYSATIX_DailyPositionRow.
                Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow return the typed row; every CType to sp_CYSATIX_DailyPositionRow in this
            ''' class relies on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for each row it creates, including rows it builds while
                ' loading data, so the typed class is used throughout.
                Return New sp_CYSATIX_DailyPositionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base DataTable which row type to use when it builds arrays of rows for
                ' this table.
                Return GetType(sp_CYSATIX_DailyPositionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the plain DataTable RowChanged event
                ' run before the typed event.
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate first skips allocating the typed event arguments
                ' when no handler is attached.
                If (Not (Me.sp_CYSATIX_DailyPositionRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes every row here the typed
                    ' class; e.Action tells handlers whether the row was added, changed, committed
                    ' or rolled back.
                    RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied; an exception thrown by a handler here
                ' propagates to the code that made the change and stops it.
                MyBase.OnRowChanging(e)
                ' Same guard as in OnRowChanged, so no argument object is built when nothing
                ' listens.
                If (Not (Me.sp_CYSATIX_DailyPositionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is marked Deleted; handlers can read its values only through
                ' DataRowVersion.Original, while plain reads throw.
                MyBase.OnRowDeleted(e)
                ' Guarded like the other overrides so the typed event costs nothing when unused.
                If (Not (Me.sp_CYSATIX_DailyPositionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row is still intact, so handlers can read its current values
                ' before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CYSATIX_DailyPositionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CYSATIX_DailyPositionRowDeleting(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no deleted row remains for a later update to act on. A row not in
                ' this table is refused by Rows.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
