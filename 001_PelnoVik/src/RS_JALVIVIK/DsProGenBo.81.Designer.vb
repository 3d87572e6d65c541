Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CYSATIX_DailyPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
        
        Private columnISIN As Global.System.Data.DataColumn
        
        Private columnPOS_CUR_PAR As Global.System.Data.DataColumn
        
        Private columnPOS_DATE As Global.System.Data.DataColumn
        
        Private columnPOS_FACE As Global.System.Data.DataColumn
        
        Private columnSEDOL As Global.System.Data.DataColumn
        
        Private columnPORTFOLIO As Global.System.Data.DataColumn
        
        Private columnBOOK_FX_RATE As Global.System.Data.DataColumn
        
        Private columnCUSIP As Global.System.Data.DataColumn
        
        Private columnCLIENT_ID As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_2 As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_3 As Global.System.Data.DataColumn
        
        Private columnBOOK_TYPE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_DATE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_YIELD_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_PRICE_4 As Global.System.Data.DataColumn
        
        Private columnBOOK_VALUE_4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_TYPE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_DATE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_YIELD_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_PRICE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOOK_VALUE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CYSATIX_DailyPositionRow
            Get
                Return CType(Me.Rows(index),sp_CYSATIX_DailyPositionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            Me.Rows.Add(row)
        End Sub
        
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
            Dim rowsp_CYSATIX_DailyPositionRow As sp_CYSATIX_DailyPositionRow = CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
            Dim columnValuesArray() As Object = New Object() {ISIN, POS_CUR_PAR, POS_DATE, POS_FACE, SEDOL, PORTFOLIO, BOOK_FX_RATE, CUSIP, CLIENT_ID, BOOK_DATE, BOOK_PRICE, BOOK_YIELD, BOOK_TYPE, BOOK_VALUE, BOOK_TYPE_2, BOOK_DATE_2, BOOK_YIELD_2, BOOK_PRICE_2, BOOK_VALUE_2, BOOK_TYPE_3, BOOK_DATE_3, BOOK_YIELD_3, BOOK_PRICE_3, BOOK_VALUE_3, BOOK_TYPE_4, BOOK_DATE_4, BOOK_YIELD_4, BOOK_PRICE_4, BOOK_VALUE_4}
            rowsp_CYSATIX_DailyPositionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_CYSATIX_DailyPositionRow)
            Return rowsp_CYSATIX_DailyPositionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_CYSATIX_DailyPositionDataTable = CType(MyBase.Clone,sp_CYSATIX_DailyPositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_CYSATIX_DailyPositionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnISIN.ReadOnly = true
            Me.columnISIN.MaxLength = 50
            Me.columnPOS_CUR_PAR.AllowDBNull = false
            Me.columnPOS_DATE.ReadOnly = true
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
            Me.columnCLIENT_ID.MaxLength = 1
            Me.columnBOOK_DATE.ReadOnly = true
            Me.columnBOOK_DATE.MaxLength = 8
            Me.columnBOOK_PRICE.ReadOnly = true
            Me.columnBOOK_YIELD.ReadOnly = true
            Me.columnBOOK_YIELD.MaxLength = 16
            Me.columnBOOK_TYPE.ReadOnly = true
            Me.columnBOOK_TYPE.MaxLength = 4
            Me.columnBOOK_VALUE.AllowDBNull = false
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
            Return CType(Me.NewRow,sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_CYSATIX_DailyPositionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_CYSATIX_DailyPositionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanged(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowChanging(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleted(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_CYSATIX_DailyPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_CYSATIX_DailyPositionRowDeleting(Me, New sp_CYSATIX_DailyPositionRowChangeEvent(CType(e.Row,sp_CYSATIX_DailyPositionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_CYSATIX_DailyPositionRow(ByVal row As sp_CYSATIX_DailyPositionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
