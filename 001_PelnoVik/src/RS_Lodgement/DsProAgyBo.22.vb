' Defines a strongly typed DataTable whose rows carry an agent's commission summary for one close
' date and currency: brought-forward, period and cumulative amounts for earnings, payments and
' GST, plus the amount payable, a tax rate and up to three bank accounts, each with a ratio.
' InitClass builds the columns in a fixed order, and that ordinal order is what the positional add
' overload relies on. It also makes CloseDate, qAgentCode and Currency a unique primary key, which
' Find uses. Clone and InitVars keep the typed column fields bound to the table that owns them.
' The On* overrides re-raise each base row event as a typed event. GetTypedTableSchema describes
' the table for XML serialization and adds the DataSet schema to a schema set only if no
' byte-identical copy is already there.
Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetAgentAccountCommSumDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetAgentAccountCommSumRow)
            
            ''' <summary>
            ''' Like the other column properties below, this returns the column field that InitClass
            ''' or InitVars assigned. Callers can use it for Select, Compute or binding without
            ''' spelling the column name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommGSTColumn() As Global.System.Data.DataColumn
                Get
                    ' After a Clone this field points at the clone's own column, because Clone
                    ' runs InitVars on the copy.
                    Return Me.columnCommGST
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCommGSTColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCummCommGST
                End Get
            End Property
            
            ''' <summary>
            ''' AmtPayable is read-only, as set in InitClass, so its value can be supplied only
            ''' while a row is still detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmtPayableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmtPayable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalMthPaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalMthPaid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' BankAccNo1 to BankAccNo3 are paired with Ratio1 to Ratio3. Each account column is
            ''' capped at 20 characters, and all six columns are read-only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio3
                End Get
            End Property
            
            ''' <summary>
            ''' The count comes straight from Rows. Rows marked Deleted stay in that collection
            ''' until AcceptChanges, so they are counted too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' A table that was never filled returns 0 here rather than failing.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Rows are reached by position in Rows, so a Deleted row can come back here. Reading
            ''' its current values would then throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentAccountCommSumRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table a spGetAgentAccountCommSumRow. An index outside 0 to Count-1 throws
                    ' from the row collection.
                    Return CType(Me.Rows(index),spGetAgentAccountCommSumRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching On* overrides below, after
            ''' the base handling has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowChanging As spGetAgentAccountCommSumRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowChanged As spGetAgentAccountCommSumRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowDeleting As spGetAgentAccountCommSumRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowDeleted As spGetAgentAccountCommSumRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table's NewRow. Adding it is rejected if
            ''' another row already has the same CloseDate, qAgentCode and Currency, or if a
            ''' non-nullable column is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentAccountCommSumRow(ByVal row As spGetAgentAccountCommSumRow)
                ' Adding a row that already belongs to a table throws, so a row cannot be shared
                ' between two tables.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are taken by position, one argument for each of the 24 columns, in the same
            ''' order as InitClass adds them. Reordering either list silently puts values into the
            ''' wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetAgentAccountCommSumRow( _
                        ByVal PayFlag As Integer,  _
                        ByVal SelectFlag As Integer,  _
                        ByVal CloseDate As Date,  _
                        ByVal qAgentCode As String,  _
                        ByVal Currency As String,  _
                        ByVal AgentName As String,  _
                        ByVal BFCummEarn As Decimal,  _
                        ByVal TotalCommEarn As Decimal,  _
                        ByVal CummCommEarn As Decimal,  _
                        ByVal BFCummPaid As Decimal,  _
                        ByVal CommPaid As Decimal,  _
                        ByVal CummCommPaid As Decimal,  _
                        ByVal BFCommGST As Decimal,  _
                        ByVal CommGST As Decimal,  _
                        ByVal CummCommGST As Decimal,  _
                        ByVal AmtPayable As Decimal,  _
                        ByVal TotalMthPaid As Decimal,  _
                        ByVal TaxRate As Double,  _
                        ByVal BankAccNo1 As String,  _
                        ByVal Ratio1 As Double,  _
                        ByVal BankAccNo2 As String,  _
                        ByVal Ratio2 As Double,  _
                        ByVal BankAccNo3 As String,  _
                        ByVal Ratio3 As Double) As spGetAgentAccountCommSumRow
                ' The new row is detached at this point, which is why the read-only columns such
                ' as PayFlag and AmtPayable can still be written.
                Dim rowspGetAgentAccountCommSumRow As spGetAgentAccountCommSumRow = CType(Me.NewRow,spGetAgentAccountCommSumRow)
                Dim columnValuesArray() As Object = New Object() {PayFlag, SelectFlag, CloseDate, qAgentCode, Currency, AgentName, BFCummEarn, TotalCommEarn, CummCommEarn, BFCummPaid, CommPaid, CummCommPaid, BFCommGST, CommGST, CummCommGST, AmtPayable, TotalMthPaid, TaxRate, BankAccNo1, Ratio1, BankAccNo2, Ratio2, BankAccNo3, Ratio3}
                ' ItemArray is assigned before the row is added, because read-only columns refuse
                ' changes once the row belongs to the table. Each value is converted to its
                ' column's type; for example, TaxRate goes into a Double column.
                rowspGetAgentAccountCommSumRow.ItemArray = columnValuesArray
                ' The unique key and the not-null rules are checked here. A second call with the
                ' same close date, agent code "A1" and currency "NZD" throws, and no row is added.
                Me.Rows.Add(rowspGetAgentAccountCommSumRow)
                Return rowspGetAgentAccountCommSumRow
            End Function
            
            ''' <summary>
            ''' The lookup works only because InitClass makes these three columns the primary key,
            ''' in the order CloseDate, qAgentCode, Currency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCloseDateqAgentCodeCurrency(ByVal CloseDate As Date, ByVal qAgentCode As String, ByVal Currency As String) As spGetAgentAccountCommSumRow
                ' The key array must follow that same order. Returns Nothing when no row matches,
                ' for example when the agent has no summary for that currency.
                Return CType(Me.Rows.Find(New Object() {CloseDate, qAgentCode, Currency}),spGetAgentAccountCommSumRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without any rows into a new instance obtained
            ''' through CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As spGetAgentAccountCommSumDataTable = CType(MyBase.Clone,spGetAgentAccountCommSumDataTable)
                ' InitVars looks the columns up again by name in the clone. Without it, the
                ' clone's typed column properties could return columns that the clone does not
                ' own.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base DataTable create copies of this typed class instead of a plain
                ' DataTable.
                Return New spGetAgentAccountCommSumDataTable()
            End Function
            
            ''' <summary>
            ''' Each field is found by its column name. A name that no longer matches the one used
            ''' in InitClass leaves that field as Nothing instead of failing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnPayFlag = MyBase.Columns("PayFlag")
                Me.columnSelectFlag = MyBase.Columns("SelectFlag")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnBFCummEarn = MyBase.Columns("BFCummEarn")
                Me.columnTotalCommEarn = MyBase.Columns("TotalCommEarn")
                Me.columnCummCommEarn = MyBase.Columns("CummCommEarn")
                Me.columnBFCummPaid = MyBase.Columns("BFCummPaid")
                Me.columnCommPaid = MyBase.Columns("CommPaid")
                Me.columnCummCommPaid = MyBase.Columns("CummCommPaid")
                Me.columnBFCommGST = MyBase.Columns("BFCommGST")
                Me.columnCommGST = MyBase.Columns("CommGST")
                Me.columnCummCommGST = MyBase.Columns("CummCommGST")
                Me.columnAmtPayable = MyBase.Columns("AmtPayable")
                Me.columnTotalMthPaid = MyBase.Columns("TotalMthPaid")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnBankAccNo1 = MyBase.Columns("BankAccNo1")
                Me.columnRatio1 = MyBase.Columns("Ratio1")
                Me.columnBankAccNo2 = MyBase.Columns("BankAccNo2")
                Me.columnRatio2 = MyBase.Columns("Ratio2")
                Me.columnBankAccNo3 = MyBase.Columns("BankAccNo3")
                Me.columnRatio3 = MyBase.Columns("Ratio3")
            End Sub
            
            ''' <summary>
            ''' Columns are added in ordinal order, and that order is what ItemArray and the
            ''' positional add overload depend on. Constraints and column flags are applied only
            ''' after every column exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' PayFlag and SelectFlag are Integer columns that are made read-only further down.
                Me.columnPayFlag = New Global.System.Data.DataColumn("PayFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayFlag)
                Me.columnSelectFlag = New Global.System.Data.DataColumn("SelectFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSelectFlag)
                ' CloseDate is the first of the three primary-key columns, followed by qAgentCode
                ' and Currency.
                Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                ' The money columns are Decimal, so amounts keep exact decimal digits. TaxRate and
                ' the three ratios are Double.
                Me.columnBFCummEarn = New Global.System.Data.DataColumn("BFCummEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummEarn)
                Me.columnTotalCommEarn = New Global.System.Data.DataColumn("TotalCommEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCommEarn)
                Me.columnCummCommEarn = New Global.System.Data.DataColumn("CummCommEarn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommEarn)
                Me.columnBFCummPaid = New Global.System.Data.DataColumn("BFCummPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummPaid)
                Me.columnCommPaid = New Global.System.Data.DataColumn("CommPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommPaid)
                Me.columnCummCommPaid = New Global.System.Data.DataColumn("CummCommPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommPaid)
                Me.columnBFCommGST = New Global.System.Data.DataColumn("BFCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCommGST)
                Me.columnCommGST = New Global.System.Data.DataColumn("CommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommGST)
                Me.columnCummCommGST = New Global.System.Data.DataColumn("CummCommGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommGST)
                Me.columnAmtPayable = New Global.System.Data.DataColumn("AmtPayable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmtPayable)
                Me.columnTotalMthPaid = New Global.System.Data.DataColumn("TotalMthPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalMthPaid)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnBankAccNo1 = New Global.System.Data.DataColumn("BankAccNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo1)
                Me.columnRatio1 = New Global.System.Data.DataColumn("Ratio1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio1)
                Me.columnBankAccNo2 = New Global.System.Data.DataColumn("BankAccNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo2)
                Me.columnRatio2 = New Global.System.Data.DataColumn("Ratio2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio2)
                Me.columnBankAccNo3 = New Global.System.Data.DataColumn("BankAccNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo3)
                Me.columnRatio3 = New Global.System.Data.DataColumn("Ratio3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio3)
                ' The True argument makes this unique constraint the table's primary key. That is
                ' what lets Rows.Find accept a three-value key, and it rejects a second row with
                ' the same close date, agent code and currency.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCloseDate, Me.columnqAgentCode, Me.columnCurrency}, true))
                ' Read-only columns can be filled only before a row joins the table, through
                ' ItemArray on a detached row or by a data load.
                Me.columnPayFlag.ReadOnly = true
                Me.columnSelectFlag.ReadOnly = true
                ' The key columns are also explicitly kept from holding DBNull, so every row has a
                ' complete key.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                ' Agent codes are limited to 15 characters. A longer string is rejected when it is
                ' assigned to this column.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnCurrency.AllowDBNull = false
                ' Currency holds at most 3 characters.
                Me.columnCurrency.MaxLength = 3
                ' AgentName is required and holds at most 150 characters.
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                ' The brought-forward, period and GST amounts must be present. Rows built with the
                ' positional add overload therefore need real values here, not DBNull.
                Me.columnBFCummEarn.AllowDBNull = false
                Me.columnTotalCommEarn.AllowDBNull = false
                ' The cumulative columns are read-only but still accept DBNull.
                Me.columnCummCommEarn.ReadOnly = true
                Me.columnBFCummPaid.AllowDBNull = false
                Me.columnCommPaid.AllowDBNull = false
                Me.columnCummCommPaid.ReadOnly = true
                Me.columnBFCommGST.AllowDBNull = false
                Me.columnCommGST.AllowDBNull = false
                Me.columnCummCommGST.ReadOnly = true
                ' AmtPayable, TotalMthPaid and TaxRate are read-only and nullable, like the
                ' cumulative columns.
                Me.columnAmtPayable.ReadOnly = true
                Me.columnTotalMthPaid.ReadOnly = true
                Me.columnTaxRate.ReadOnly = true
                ' Each bank account column gets the same read-only flag and 20-character limit.
                ' Its ratio column is read-only as well.
                Me.columnBankAccNo1.ReadOnly = true
                Me.columnBankAccNo1.MaxLength = 20
                Me.columnRatio1.ReadOnly = true
                Me.columnBankAccNo2.ReadOnly = true
                Me.columnBankAccNo2.MaxLength = 20
                Me.columnRatio2.ReadOnly = true
                Me.columnBankAccNo3.ReadOnly = true
                Me.columnBankAccNo3.MaxLength = 20
                Me.columnRatio3.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It stays invisible to Count, Item and Find until it is
            ''' added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetAgentAccountCommSumRow() As spGetAgentAccountCommSumRow
                Return CType(Me.NewRow,spGetAgentAccountCommSumRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates goes through this factory. That is why the casts in
            ''' Item, Find and the event overrides hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGetAgentAccountCommSumRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect. It must stay in step with
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGetAgentAccountCommSumRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' This is the backing delegate of the typed event. Checking it skips building the
                ' event arguments when nobody has subscribed.
                If (Not (Me.spGetAgentAccountCommSumRowChangedEvent) Is Nothing) Then
                    ' The typed event passes on the same row and the same DataRowAction, such as
                    ' Add or Change.
                    RaiseEvent spGetAgentAccountCommSumRowChanged(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers run while the change is still in progress, before it becomes part of the
            ''' row's current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetAgentAccountCommSumRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentAccountCommSumRowChanging(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row's state is Deleted. Handlers must read it with
            ''' DataRowVersion.Original, because reading current values would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetAgentAccountCommSumRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetAgentAccountCommSumRowDeleted(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked Deleted, so its current values are still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetAgentAccountCommSumRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetAgentAccountCommSumRowDeleting(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted.
            ''' The removal therefore leaves no pending change behind for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetAgentAccountCommSumRow(ByVal row As spGetAgentAccountCommSumRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type that wraps the table's contents in two wildcard particles and
            ''' two fixed attributes. As a side effect it puts the DataSet's schema into xs unless
            ''' an identical copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace
                ' and validates them laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, because MaxOccurs stays at its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute takes the DataSet's own namespace, and the
                ' tableTypeName attribute names this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetAgentAccountCommSumDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema from GetSchemaSerializable is what must end up in xs, either as an
                ' existing identical copy or by being added below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is needed only when xs already has schemas under the same
                ' target namespace. Otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate in the
                        ' set is compared against those bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written. Without this, bytes
                            ' from the previous candidate would remain and make the lengths
                            ' differ.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so only
                            ' equal-length candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte at a time. The loop stops at the
                                ' end of s1 or at the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is kept and nothing is added, so the set never gets a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit from the Try,
                        ' including the early return and any exception raised while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for this namespace or none of them matched
                ' byte for byte. In either case the DataSet schema is added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
