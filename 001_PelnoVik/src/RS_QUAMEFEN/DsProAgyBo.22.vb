' Holds the result rows of spGetAgentAccountCommSum in a typed DataTable, keyed by CloseDate,
' qAgentCode and Currency. InitClass builds the twenty-four columns, their null, length and
' read-only rules, and a primary-key constraint over the three key columns. InitVars re-binds the
' column fields by name after Clone, and the Column properties return those fields. Rows enter
' through NewRow or the Add overloads, and NewRowFromBuilder makes every row the typed row class,
' so the casts in Item, Find and the event overrides hold. Base row notifications are re-raised as
' typed events, and GetTypedTableSchema describes the table for XML schema export, adding the
' dataset schema to the caller's set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class spGetAgentAccountCommSumDataTable
            Inherits System.Data.TypedTableBase(Of spGetAgentAccountCommSumRow)
            
            ''' <summary>
            ''' Each Column property returns the DataColumn field that InitClass creates and
            ''' InitVars re-binds after Clone. Callers can index rows or read column settings
            ''' through these objects instead of repeating the name strings that InitVars looks up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommGSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCommGST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCommGSTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCummCommGST
                End Get
            End Property
            
            ''' <summary>
            ''' AmtPayable is read-only but keeps the default AllowDBNull of true, so rows may hold
            ''' DBNull here and readers of this column must allow for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmtPayableColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmtPayable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalMthPaidColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTotalMthPaid
                End Get
            End Property
            
            ''' <summary>
            ''' TaxRate is stored as Double, unlike the Decimal amount columns around it, so
            ''' arithmetic mixing the two needs an explicit conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' The three BankAccNo columns are read-only strings capped at 20 characters, and each
            ''' is followed in column order by its Ratio column; the Add overload depends on that
            ''' interleaved order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo1Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo1
                End Get
            End Property
            
            ''' <summary>
            ''' Ratio1 to Ratio3 are read-only Double columns that accept DBNull, so a row can carry
            ''' a bank account value with no ratio set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio1Column() As System.Data.DataColumn
                Get
                    Return Me.columnRatio1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio2Column() As System.Data.DataColumn
                Get
                    Return Me.columnRatio2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Ratio3Column() As System.Data.DataColumn
                Get
                    Return Me.columnRatio3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still includes rows marked Deleted until AcceptChanges runs, so
                    ' this can exceed the number of live rows; Browsable(false) keeps it out of
                    ' design-time property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAgentAccountCommSumRow
                Get
                    ' The indexer of the Rows collection throws IndexOutOfRangeException for an
                    ' index below 0 or at or above Count. The cast succeeds because
                    ' NewRowFromBuilder builds every row as the typed class.
                    Return CType(Me.Rows(index),spGetAgentAccountCommSumRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRowChanging, OnRowChanged, OnRowDeleting
            ''' and OnRowDeleted overrides below, each after the base class has notified its own
            ''' handlers.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowChanging As spGetAgentAccountCommSumRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowChanged As spGetAgentAccountCommSumRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowDeleting As spGetAgentAccountCommSumRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetAgentAccountCommSumRowDeleted As spGetAgentAccountCommSumRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetAgentAccountCommSumRow(ByVal row As spGetAgentAccountCommSumRow)
                ' The row must be detached and created by this table, for example through
                ' NewspGetAgentAccountCommSumRow. Adding fails if a key column is DBNull, a string
                ' is too long, or the CloseDate, qAgentCode and Currency trio already exists.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the CType to the typed row succeeds;
                ' the row stays detached until it is added to Rows.
                Dim rowspGetAgentAccountCommSumRow As spGetAgentAccountCommSumRow = CType(Me.NewRow,spGetAgentAccountCommSumRow)
                ' ItemArray assigns values by position, so this array must follow the column order
                ' of InitClass exactly. For example, swapping qAgentCode and Currency would put
                ' the agent code into a 3-character column and fail the MaxLength check.
                Dim columnValuesArray() As Object = New Object() {PayFlag, SelectFlag, CloseDate, qAgentCode, Currency, AgentName, BFCummEarn, TotalCommEarn, CummCommEarn, BFCummPaid, CommPaid, CummCommPaid, BFCommGST, CommGST, CummCommGST, AmtPayable, TotalMthPaid, TaxRate, BankAccNo1, Ratio1, BankAccNo2, Ratio2, BankAccNo3, Ratio3}
                ' The values are set while the row is still detached, because the read-only
                ' columns such as PayFlag, CummCommEarn and AmtPayable reject changes once the row
                ' belongs to the table.
                rowspGetAgentAccountCommSumRow.ItemArray = columnValuesArray
                ' The key and null checks run at this point, so a duplicate key or a missing
                ' required value throws here and the row is not added.
                Me.Rows.Add(rowspGetAgentAccountCommSumRow)
                Return rowspGetAgentAccountCommSumRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCloseDateqAgentCodeCurrency(ByVal CloseDate As Date, ByVal qAgentCode As String, ByVal Currency As String) As spGetAgentAccountCommSumRow
                ' Rows.Find works only because InitClass made the three-column unique constraint
                ' the primary key, and the key values must be passed in that same column order. It
                ' returns Nothing when no row matches. A call with a given CloseDate, agent code
                ' and currency returns only the row whose three values all equal them, with string
                ' matching following the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {CloseDate, qAgentCode, Currency}),spGetAgentAccountCommSumRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance but
                ' leaves the clone's column fields unset. InitVars re-reads the fields by name, so
                ' the clone's typed properties return the clone's own DataColumn objects.
                Dim cln As spGetAgentAccountCommSumDataTable = CType(MyBase.Clone,spGetAgentAccountCommSumDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls CreateInstance when it clones or copies the table, so the
                ' result is this typed class and the cast in Clone succeeds.
                Return New spGetAgentAccountCommSumDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnPayFlag = New System.Data.DataColumn("PayFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayFlag)
                Me.columnSelectFlag = New System.Data.DataColumn("SelectFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSelectFlag)
                Me.columnCloseDate = New System.Data.DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqAgentCode = New System.Data.DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCurrency = New System.Data.DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnAgentName = New System.Data.DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnBFCummEarn = New System.Data.DataColumn("BFCummEarn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummEarn)
                Me.columnTotalCommEarn = New System.Data.DataColumn("TotalCommEarn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCommEarn)
                Me.columnCummCommEarn = New System.Data.DataColumn("CummCommEarn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommEarn)
                Me.columnBFCummPaid = New System.Data.DataColumn("BFCummPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCummPaid)
                Me.columnCommPaid = New System.Data.DataColumn("CommPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommPaid)
                Me.columnCummCommPaid = New System.Data.DataColumn("CummCommPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommPaid)
                Me.columnBFCommGST = New System.Data.DataColumn("BFCommGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCommGST)
                Me.columnCommGST = New System.Data.DataColumn("CommGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommGST)
                Me.columnCummCommGST = New System.Data.DataColumn("CummCommGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCommGST)
                Me.columnAmtPayable = New System.Data.DataColumn("AmtPayable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmtPayable)
                Me.columnTotalMthPaid = New System.Data.DataColumn("TotalMthPaid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalMthPaid)
                Me.columnTaxRate = New System.Data.DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnBankAccNo1 = New System.Data.DataColumn("BankAccNo1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo1)
                Me.columnRatio1 = New System.Data.DataColumn("Ratio1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio1)
                Me.columnBankAccNo2 = New System.Data.DataColumn("BankAccNo2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo2)
                Me.columnRatio2 = New System.Data.DataColumn("Ratio2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio2)
                Me.columnBankAccNo3 = New System.Data.DataColumn("BankAccNo3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo3)
                Me.columnRatio3 = New System.Data.DataColumn("Ratio3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio3)
                ' The final True makes this constraint the table's PrimaryKey. Rows.Find in
                ' FindByCloseDateqAgentCodeCurrency depends on it, and a second row with the same
                ' CloseDate, qAgentCode and Currency raises a ConstraintException on add.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCloseDate, Me.columnqAgentCode, Me.columnCurrency}, true))
                ' ReadOnly here blocks changes only after a row joins the table. That is why the
                ' Add overload fills ItemArray before Rows.Add, and why later edits to these
                ' columns throw ReadOnlyException.
                Me.columnPayFlag.ReadOnly = true
                Me.columnSelectFlag.ReadOnly = true
                ' The three key columns and the brought-forward and current amount columns are
                ' marked non-nullable. Adding a row with DBNull in any of them throws
                ' NoNullAllowedException.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                ' Setting a string longer than MaxLength throws an ArgumentException, so a
                ' 16-character qAgentCode is rejected while a 15-character one is kept.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnCurrency.AllowDBNull = false
                ' Currency allows at most 3 characters; AgentName below allows at most 150.
                Me.columnCurrency.MaxLength = 3
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                Me.columnBFCummEarn.AllowDBNull = false
                Me.columnTotalCommEarn.AllowDBNull = false
                ' The cumulative, payable, monthly-paid, tax-rate, bank-account and ratio columns
                ' are read-only and nullable. They can be filled only before a row is added or
                ' while a detached row is loaded.
                Me.columnCummCommEarn.ReadOnly = true
                Me.columnBFCummPaid.AllowDBNull = false
                Me.columnCommPaid.AllowDBNull = false
                Me.columnCummCommPaid.ReadOnly = true
                Me.columnBFCommGST.AllowDBNull = false
                Me.columnCommGST.AllowDBNull = false
                Me.columnCummCommGST.ReadOnly = true
                Me.columnAmtPayable.ReadOnly = true
                Me.columnTotalMthPaid.ReadOnly = true
                Me.columnTaxRate.ReadOnly = true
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetAgentAccountCommSumRow() As spGetAgentAccountCommSumRow
                ' The new row is detached and has DBNull in every column. Its non-nullable columns
                ' must be set before it is passed to AddspGetAgentAccountCommSumRow or Rows.Add,
                ' or the add throws.
                Return CType(Me.NewRow,spGetAgentAccountCommSumRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base class calls this each time it creates a row, so every row in this table
                ' is the typed row class. All the typed casts in this class rely on that.
                Return New spGetAgentAccountCommSumRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it needs the row type, for example when it
                ' builds row arrays for this table.
                Return GetType(spGetAgentAccountCommSumRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, so untyped RowChanged subscribers see a change
                ' before typed subscribers do; the cast holds because every row comes from
                ' NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent spGetAgentAccountCommSumRowChanged(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging subscriber, base or typed, propagates out
                ' of the change and stops it from being applied.
                MyBase.OnRowChanging(e)
                RaiseEvent spGetAgentAccountCommSumRowChanging(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spGetAgentAccountCommSumRowDeleted(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' This fires before the row is marked Deleted, so handlers can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent spGetAgentAccountCommSumRowDeleting(Me, New spGetAgentAccountCommSumRowChangeEvent(CType(e.Row,spGetAgentAccountCommSumRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetAgentAccountCommSumRow(ByVal row As spGetAgentAccountCommSumRow)
                ' Rows.Remove deletes the row and then accepts that change, so the row leaves the
                ' table with no Deleted state behind, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type contains an any-element slot from the XML Schema
                ' namespace followed by a DiffGram slot, plus fixed attributes that name the
                ' dataset namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the serializable schema; it
                ' holds no rows.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue makes the schema slot optional
                ' and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The DiffGram slot must appear at least once and its maximum stays at the
                ' default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetAgentAccountCommSumDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only if no schema already held for its target
                ' namespace serializes to the same bytes. This keeps repeated calls with the same
                ' set from adding it again.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1 and kept as the reference for
                        ' every candidate in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so the length comparison covers
                            ' only that candidate's output.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass. AndAlso stops
                                ' reading once s1 is at its end, and the equal lengths keep s2 in
                                ' step with s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema again. The Finally block
                                ' still closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when no schema is held for the namespace or when no candidate matched,
                ' so xs can end up with more than one schema for the same target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
