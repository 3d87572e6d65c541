' Defines a strongly typed DataTable, nested in the DsProAgyBo DataSet, whose rows carry 18 fixed
' columns: integer flags, agent and agency codes and names, a currency code, Decimal amounts, a
' Double WTHRate, three account and ratio pairs and a CoBankAccNo. InitClass creates each column,
' stores it in a private field and sets its ReadOnly, AllowDBNull and MaxLength rules. InitVars
' re-reads those fields by column name after Clone. Rows are built through NewRowFromBuilder, so
' every row in the table is the typed row class, and the row-change overrides forward each base
' event as a typed event. GetTypedTableSchema publishes the DataSet's schema into an XmlSchemaSet
' once and describes the table as a DiffGram-carrying complex type.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits System.Data.DataSet
        
        Partial Public Class spGetTotalAgentOutstandingPmtByCommClassDataTable
            Inherits System.Data.TypedTableBase(Of spGetTotalAgentOutstandingPmtByCommClassRow)
            
            ''' <summary>
            ''' Each column field caches a DataColumn from Columns so the typed accessors and the
            ''' typed row avoid name lookups. InitClass fills them when it builds the columns, and
            ''' InitVars fills them from existing columns; until one of the two runs, every field is
            ''' Nothing.
            ''' </summary>
            Private columnPayFlag As System.Data.DataColumn
            
            Private columnSelectFlag As System.Data.DataColumn
            
            Private columnPaymentStatus As System.Data.DataColumn
            
            Private columnqAgentCode As System.Data.DataColumn
            
            Private columnAgentName As System.Data.DataColumn
            
            Private columnqAgencyCode As System.Data.DataColumn
            
            Private columnCurrency As System.Data.DataColumn
            
            ''' <summary>
            ''' GrossAmtPayable, TaxAmt and NetAmtPayable are typed as Decimal and WTHRate as
            ''' Double; InitClass fixes these types, and the typed Add overload takes parameters of
            ''' exactly the same types.
            ''' </summary>
            Private columnGrossAmtPayable As System.Data.DataColumn
            
            Private columnWTHRate As System.Data.DataColumn
            
            Private columnTaxAmt As System.Data.DataColumn
            
            Private columnNetAmtPayable As System.Data.DataColumn
            
            ''' <summary>
            ''' BankAccNo1 to BankAccNo3 sit beside Ratio1 to Ratio3 as three parallel pairs.
            ''' Nothing in this table ties a ratio to its account or checks the ratio values.
            ''' </summary>
            Private columnBankAccNo1 As System.Data.DataColumn
            
            Private columnRatio1 As System.Data.DataColumn
            
            Private columnBankAccNo2 As System.Data.DataColumn
            
            Private columnRatio2 As System.Data.DataColumn
            
            Private columnBankAccNo3 As System.Data.DataColumn
            
            Private columnRatio3 As System.Data.DataColumn
            
            ''' <summary>
            ''' CoBankAccNo is one of five columns that reject DBNull, with qAgentCode, AgentName,
            ''' qAgencyCode and Currency.
            ''' </summary>
            Private columnCoBankAccNo As System.Data.DataColumn
            
            ''' <summary>
            ''' Each column accessor returns the cached field, so it yields Nothing if InitVars did
            ''' not find a column of that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossAmtPayableColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGrossAmtPayable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnWTHRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTaxAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmtPayableColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNetAmtPayable
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNo1Column() As System.Data.DataColumn
                Get
                    Return Me.columnBankAccNo1
                End Get
            End Property
            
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CoBankAccNoColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCoBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted.
            ''' Browsable(false) keeps the property out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail because NewRowFromBuilder creates every row of this table as
            ''' the typed class. An index outside 0 to Count - 1 makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetTotalAgentOutstandingPmtByCommClassRow
                Get
                    Return CType(Me.Rows(index),spGetTotalAgentOutstandingPmtByCommClassRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after the
            ''' matching untyped DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowChanging As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowChanged As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowDeleting As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetTotalAgentOutstandingPmtByCommClassRowDeleted As spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow; adding a row that already belongs to
            ''' another table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetTotalAgentOutstandingPmtByCommClassRow(ByVal row As spGetTotalAgentOutstandingPmtByCommClassRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetTotalAgentOutstandingPmtByCommClassRow(ByVal PayFlag As Integer, ByVal SelectFlag As Integer, ByVal PaymentStatus As String, ByVal qAgentCode As String, ByVal AgentName As String, ByVal qAgencyCode As String, ByVal Currency As String, ByVal GrossAmtPayable As Decimal, ByVal WTHRate As Double, ByVal TaxAmt As Decimal, ByVal NetAmtPayable As Decimal, ByVal BankAccNo1 As String, ByVal Ratio1 As Integer, ByVal BankAccNo2 As String, ByVal Ratio2 As Integer, ByVal BankAccNo3 As String, ByVal Ratio3 As Integer, ByVal CoBankAccNo As String) As spGetTotalAgentOutstandingPmtByCommClassRow
                ' The row starts detached with the default value of each column, and it only joins
                ' the table at Rows.Add.
                Dim rowspGetTotalAgentOutstandingPmtByCommClassRow As spGetTotalAgentOutstandingPmtByCommClassRow = CType(Me.NewRow,spGetTotalAgentOutstandingPmtByCommClassRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns by position. For example, WTHRate is element 8, so it
                ' lands in the ninth column, which InitClass created as WTHRate; swapping two
                ' parameters here would put each value into the wrong column.
                Dim columnValuesArray() As Object = New Object() {PayFlag, SelectFlag, PaymentStatus, qAgentCode, AgentName, qAgencyCode, Currency, GrossAmtPayable, WTHRate, TaxAmt, NetAmtPayable, BankAccNo1, Ratio1, BankAccNo2, Ratio2, BankAccNo3, Ratio3, CoBankAccNo}
                ' A Nothing passed for qAgentCode, AgentName, qAgencyCode, Currency or CoBankAccNo
                ' leaves that column at DBNull. Those columns reject DBNull, so the Add below
                ' fails.
                rowspGetTotalAgentOutstandingPmtByCommClassRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanged with the Add action, which reaches handlers of
                ' the typed Changed event.
                Me.Rows.Add(rowspGetTotalAgentOutstandingPmtByCommClassRow)
                Return rowspGetTotalAgentOutstandingPmtByCommClassRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and it builds the copy
                ' through CreateInstance, which is why this cast to the typed table succeeds.
                Dim cln As spGetTotalAgentOutstandingPmtByCommClassDataTable = CType(MyBase.Clone,spGetTotalAgentOutstandingPmtByCommClassDataTable)
                ' The clone's column fields are still Nothing at this point; InitVars points them
                ' at the clone's own columns, not at this table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class here is what makes Clone and other base copies produce
                ' this table type rather than a plain DataTable.
                Return New spGetTotalAgentOutstandingPmtByCommClassDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up existing columns by name instead of creating them; a name absent from
                ' Columns leaves that field as Nothing.
                Me.columnPayFlag = MyBase.Columns("PayFlag")
                Me.columnSelectFlag = MyBase.Columns("SelectFlag")
                Me.columnPaymentStatus = MyBase.Columns("PaymentStatus")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnqAgencyCode = MyBase.Columns("qAgencyCode")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnGrossAmtPayable = MyBase.Columns("GrossAmtPayable")
                Me.columnWTHRate = MyBase.Columns("WTHRate")
                Me.columnTaxAmt = MyBase.Columns("TaxAmt")
                Me.columnNetAmtPayable = MyBase.Columns("NetAmtPayable")
                Me.columnBankAccNo1 = MyBase.Columns("BankAccNo1")
                Me.columnRatio1 = MyBase.Columns("Ratio1")
                Me.columnBankAccNo2 = MyBase.Columns("BankAccNo2")
                Me.columnRatio2 = MyBase.Columns("Ratio2")
                Me.columnBankAccNo3 = MyBase.Columns("BankAccNo3")
                Me.columnRatio3 = MyBase.Columns("Ratio3")
                Me.columnCoBankAccNo = MyBase.Columns("CoBankAccNo")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's ordinal, which the typed Add
                ' overload relies on when it sets ItemArray.
                Me.columnPayFlag = New System.Data.DataColumn("PayFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayFlag)
                Me.columnSelectFlag = New System.Data.DataColumn("SelectFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSelectFlag)
                Me.columnPaymentStatus = New System.Data.DataColumn("PaymentStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentStatus)
                Me.columnqAgentCode = New System.Data.DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnAgentName = New System.Data.DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                Me.columnqAgencyCode = New System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnCurrency = New System.Data.DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnGrossAmtPayable = New System.Data.DataColumn("GrossAmtPayable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossAmtPayable)
                Me.columnWTHRate = New System.Data.DataColumn("WTHRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHRate)
                Me.columnTaxAmt = New System.Data.DataColumn("TaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmt)
                Me.columnNetAmtPayable = New System.Data.DataColumn("NetAmtPayable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmtPayable)
                Me.columnBankAccNo1 = New System.Data.DataColumn("BankAccNo1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo1)
                Me.columnRatio1 = New System.Data.DataColumn("Ratio1", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio1)
                Me.columnBankAccNo2 = New System.Data.DataColumn("BankAccNo2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo2)
                Me.columnRatio2 = New System.Data.DataColumn("Ratio2", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio2)
                Me.columnBankAccNo3 = New System.Data.DataColumn("BankAccNo3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccNo3)
                Me.columnRatio3 = New System.Data.DataColumn("Ratio3", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio3)
                Me.columnCoBankAccNo = New System.Data.DataColumn("CoBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoBankAccNo)
                ' Once a row is in the table, editing a ReadOnly column of that row throws
                ' ReadOnlyException. This covers PayFlag, SelectFlag, PaymentStatus and the
                ' amount, rate, account and ratio columns, so their values have to be in place
                ' when the row is added.
                Me.columnPayFlag.ReadOnly = true
                Me.columnSelectFlag.ReadOnly = true
                Me.columnPaymentStatus.ReadOnly = true
                ' MaxLength rejects longer strings when they are assigned; a 151-character
                ' PaymentStatus fails against the limit of 150.
                Me.columnPaymentStatus.MaxLength = 150
                ' AllowDBNull false makes Rows.Add, and any later edit, fail if this column holds
                ' DBNull.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                Me.columnGrossAmtPayable.ReadOnly = true
                Me.columnWTHRate.ReadOnly = true
                Me.columnTaxAmt.ReadOnly = true
                Me.columnNetAmtPayable.ReadOnly = true
                Me.columnBankAccNo1.ReadOnly = true
                Me.columnBankAccNo1.MaxLength = 20
                Me.columnRatio1.ReadOnly = true
                Me.columnBankAccNo2.ReadOnly = true
                ' BankAccNo2 and BankAccNo3 accept at most one character each, while BankAccNo1
                ' allows 20, so a two-character value in either of them is rejected.
                Me.columnBankAccNo2.MaxLength = 1
                Me.columnRatio2.ReadOnly = true
                Me.columnBankAccNo3.ReadOnly = true
                Me.columnBankAccNo3.MaxLength = 1
                Me.columnRatio3.ReadOnly = true
                Me.columnCoBankAccNo.AllowDBNull = false
                Me.columnCoBankAccNo.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetTotalAgentOutstandingPmtByCommClassRow() As spGetTotalAgentOutstandingPmtByCommClassRow
                ' Returns a detached typed row filled with column defaults; it only becomes part
                ' of the table after it is passed to the typed Add overload.
                Return CType(Me.NewRow,spGetTotalAgentOutstandingPmtByCommClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow calls this, so it is the single point where this table's typed
                ' rows are constructed.
                Return New spGetTotalAgentOutstandingPmtByCommClassRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it builds
                ' arrays of rows.
                Return GetType(spGetTotalAgentOutstandingPmtByCommClassRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first so that untyped RowChanged handlers run before typed
                ' ones. The cast holds for every row because of NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowChanged(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The Changing event fires before the change is committed, so a handler that
                ' throws here stops the change.
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowChanging(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires, the row is in the Deleted state, so handlers can only
                ' read its original values.
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowDeleted(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Deleting fires before the row's state changes, so handlers still see the current
                ' values.
                RaiseEvent spGetTotalAgentOutstandingPmtByCommClassRowDeleting(Me, New spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent(CType(e.Row,spGetTotalAgentOutstandingPmtByCommClassRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetTotalAgentOutstandingPmtByCommClassRow(ByVal row As spGetTotalAgentOutstandingPmtByCommClassRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges: the row is detached at
                ' once and leaves no Deleted row behind for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is a sequence of two wildcard elements and
                ' which carries two fixed attributes naming the DataSet namespace and this table
                ' type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is created only to read its Namespace and its serialisable
                ' schema; no data flows through it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' from zero up to Decimal.MaxValue, which XmlSchemaParticle treats as unbounded.
                ' Lax processing validates them only when a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the DiffGram namespace,
                ' because MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute value lets a reader of the schema recover the DataSet
                ' namespace and the table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetTotalAgentOutstandingPmtByCommClassDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only once; the block below skips the add when
                ' xs already holds a byte-identical copy under the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema in xs has this target namespace, no comparison is needed and
                ' execution falls through to the add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialised DataSet schema once, and each candidate from xs
                        ' is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one buffer be reused for every candidate, so
                            ' bytes left from the previous schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte comparison
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. With 500-byte streams
                                ' that first differ at offset 40, the loop stops with s1.Position
                                ' at 41; if every byte matches, it stops at 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, so the DataSet schema is added
                ' before the type that refers to it is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
