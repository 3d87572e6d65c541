' Defines part of a typed DataTable, nested in a typed DataSet, whose rows are keyed by qValDate,
' qFundCode and SettleDate and carry unit, dollar, flag, credit and redemption figures plus
' KeyInDate and KeyInBy. InitClass builds the twenty columns and the key constraint, and InitVars
' re-binds the column fields by name to columns that already exist, as after Clone. The base table
' routes NewRow through NewRowFromBuilder, so every row it creates is the typed row class. That
' lets the indexer, Find and the four change overrides cast rows without checks, and the overrides
' re-raise base notifications as typed events. GetTypedTableSchema describes the table for XML
' schema export and adds the DataSet's schema to the caller's set only when no byte-identical copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingInputTrnPerfEqualDataTable
        Inherits TypedTableBase(Of BoAAAUPricingInputTrnPerfEqualRow)
        
        ''' <summary>
        ''' Returns the field that InitClass or InitVars assigns, so it is Nothing until one of them
        ''' has run. SettleDate is the third key column, after qValDate and qFundCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the EqualCreditAmt column bound by InitClass or InitVars; the column is a
        ''' required Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
            Get
                Return Me.columnEqualCreditAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the EqualCreditUnit column; like every column here it rejects DBNull, so each
        ''' row must supply a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
            Get
                Return Me.columnEqualCreditUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ContRedeemAmt column, a required Decimal at position 16 of the row's
        ''' ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
            Get
                Return Me.columnContRedeemAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ContRedeemUnit column, a required Decimal at position 17 of the row's
        ''' ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
            Get
                Return Me.columnContRedeemUnit
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the KeyInDate column, a required Date that is not part of the key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the KeyInBy column, a required String limited to 20 characters by InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted, so it can exceed the number of live rows.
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
        ''' Uses a zero-based position in Rows, and an index outside the range throws from the row
        ''' collection. The cast holds because only rows made by this table's NewRow can be added to
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingInputTrnPerfEqualRow
            Get
                Return CType(Me.Rows(index),BoAAAUPricingInputTrnPerfEqualRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base table has handled the change, with the row
        ''' already cast to the typed class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnPerfEqualRowChanging As BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowChanged once the base table has handled the committed change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnPerfEqualRowChanged As BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleting before the row is marked deleted; an exception thrown by a
        ''' handler stops the delete.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnPerfEqualRowDeleting As BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler
        
        ''' <summary>
        ''' Raised by OnRowDeleted after the row has been marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnPerfEqualRowDeleted As BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built by NewBoAAAUPricingInputTrnPerfEqualRow. A row already in a table, a
        ''' null in any column, or a key already present makes Rows.Add throw, and the row stays
        ''' detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingInputTrnPerfEqualRow(ByVal row As BoAAAUPricingInputTrnPerfEqualRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Parameter order must match the column order set in InitClass, because the values are
        ''' assigned positionally. For example, SettleDate sits at index 13 of the array and lands
        ''' in the fourteenth column. Reordering columns would move same-typed Decimal values into
        ''' the wrong fields without any error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingInputTrnPerfEqualRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal UnitsCreated As Decimal, ByVal UnitsReInvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal FlagUnitBonus As Boolean, ByVal FlagUnitOnly As Boolean, ByVal FlagRedeemUnitOnly As Boolean, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal SettleDate As Date, ByVal EqualCreditAmt As Decimal, ByVal EqualCreditUnit As Decimal, ByVal ContRedeemAmt As Decimal, ByVal ContRedeemUnit As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAUPricingInputTrnPerfEqualRow
            ' The new row stays detached, so a failed assignment below leaves the table unchanged.
            Dim rowBoAAAUPricingInputTrnPerfEqualRow As BoAAAUPricingInputTrnPerfEqualRow = CType(Me.NewRow,BoAAAUPricingInputTrnPerfEqualRow)
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, FlagUnitBonus, FlagUnitOnly, FlagRedeemUnitOnly, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, SettleDate, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, KeyInDate, KeyInBy}
            ' Assigning the whole array sets every column in one step. A qFundCode longer than 18
            ' characters or a KeyInBy longer than 20 is rejected here.
            rowBoAAAUPricingInputTrnPerfEqualRow.ItemArray = columnValuesArray
            ' The key constraint is checked here. A second row with the same qValDate, qFundCode
            ' and SettleDate throws ConstraintException and the row is not added.
            Me.Rows.Add(rowBoAAAUPricingInputTrnPerfEqualRow)
            Return rowBoAAAUPricingInputTrnPerfEqualRow
        End Function
        
        ''' <summary>
        ''' Works only because InitClass makes the three-column constraint the primary key. The
        ''' values must follow the key order qValDate, qFundCode, SettleDate, and the method returns
        ''' Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateqFundCodeSettleDate(ByVal qValDate As Date, ByVal qFundCode As String, ByVal SettleDate As Date) As BoAAAUPricingInputTrnPerfEqualRow
            ' Find compares all three key parts, so a row with a matching fund and value date but
            ' a different SettleDate is not returned.
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode, SettleDate}),BoAAAUPricingInputTrnPerfEqualRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the schema but not the rows. It builds the new table through
            ' CreateInstance, which makes this cast succeed.
            Dim cln As BoAAAUPricingInputTrnPerfEqualDataTable = CType(MyBase.Clone,BoAAAUPricingInputTrnPerfEqualDataTable)
            ' The clone's column fields start as Nothing. Without this re-binding, every typed
            ' column property and row accessor on the clone would fail.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations that construct a table of the same kind, such as Clone, produce
            ' this typed class instead of a plain DataTable.
            Return New BoAAAUPricingInputTrnPerfEqualDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name among the columns already present. A missing name leaves
        ''' its field Nothing rather than throwing, so renaming a column in InitClass requires the
        ''' matching name here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqValDate = MyBase.Columns("qValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnFlagUnitBonus = MyBase.Columns("FlagUnitBonus")
            Me.columnFlagUnitOnly = MyBase.Columns("FlagUnitOnly")
            Me.columnFlagRedeemUnitOnly = MyBase.Columns("FlagRedeemUnitOnly")
            Me.columnDollarCreated = MyBase.Columns("DollarCreated")
            Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
            Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
            Me.columnDollarBonus = MyBase.Columns("DollarBonus")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes each value's position in
            ' ItemArray and in the long AddBoAAAUPricingInputTrnPerfEqualRow overload.
            Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New DataColumn("UnitsReInvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnFlagUnitBonus = New DataColumn("FlagUnitBonus", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitBonus)
            Me.columnFlagUnitOnly = New DataColumn("FlagUnitOnly", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitOnly)
            Me.columnFlagRedeemUnitOnly = New DataColumn("FlagRedeemUnitOnly", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagRedeemUnitOnly)
            Me.columnDollarCreated = New DataColumn("DollarCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New DataColumn("DollarReinvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New DataColumn("DollarRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New DataColumn("DollarBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnEqualCreditAmt = New DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Added only after all three key columns exist. The final True makes the constraint
            ' the table's primary key, which Rows.Find relies on, and it makes each (qValDate,
            ' qFundCode, SettleDate) combination unique.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqValDate, Me.columnqFundCode, Me.columnSettleDate}, true))
            ' Every column is declared non-nullable. A fresh row holds DBNull everywhere, so all
            ' twenty columns must be set before the row is added.
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' Any qFundCode longer than 18 characters is refused when it is assigned.
            Me.columnqFundCode.MaxLength = 18
            Me.columnUnitsCreated.AllowDBNull = false
            Me.columnUnitsReInvest.AllowDBNull = false
            Me.columnUnitsRedeem.AllowDBNull = false
            Me.columnUnitsBonus.AllowDBNull = false
            Me.columnFlagUnitBonus.AllowDBNull = false
            Me.columnFlagUnitOnly.AllowDBNull = false
            Me.columnFlagRedeemUnitOnly.AllowDBNull = false
            Me.columnDollarCreated.AllowDBNull = false
            Me.columnDollarReinvest.AllowDBNull = false
            Me.columnDollarRedeem.AllowDBNull = false
            Me.columnDollarBonus.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' Any KeyInBy longer than 20 characters is refused when it is assigned.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAUPricingInputTrnPerfEqualRow() As BoAAAUPricingInputTrnPerfEqualRow
            ' Returns a detached row whose columns still hold DBNull. It only joins the table
            ' through AddBoAAAUPricingInputTrnPerfEqualRow, once every column is filled.
            Return CType(Me.NewRow,BoAAAUPricingInputTrnPerfEqualRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every NewRow, which guarantees that all rows in this
            ' table are the typed class assumed by the casts elsewhere.
            Return New BoAAAUPricingInputTrnPerfEqualRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Gives the base table the element type it uses when it builds arrays of this table's
            ' rows.
            Return GetType(BoAAAUPricingInputTrnPerfEqualRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the table's own RowChanged listeners see the change
            ' before subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent BoAAAUPricingInputTrnPerfEqualRowChanged(Me, New BoAAAUPricingInputTrnPerfEqualRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnPerfEqualRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Calls the base first, then forwards the same row and action as a typed event before
            ' the change is committed.
            MyBase.OnRowChanging(e)
            RaiseEvent BoAAAUPricingInputTrnPerfEqualRowChanging(Me, New BoAAAUPricingInputTrnPerfEqualRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnPerfEqualRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The row passed on is already in the Deleted state, so reading its current values
            ' from a handler throws.
            MyBase.OnRowDeleted(e)
            RaiseEvent BoAAAUPricingInputTrnPerfEqualRowDeleted(Me, New BoAAAUPricingInputTrnPerfEqualRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnPerfEqualRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' A handler that throws on the base or typed event aborts the deletion.
            MyBase.OnRowDeleting(e)
            RaiseEvent BoAAAUPricingInputTrnPerfEqualRowDeleting(Me, New BoAAAUPricingInputTrnPerfEqualRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnPerfEqualRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingInputTrnPerfEqualRow(ByVal row As BoAAAUPricingInputTrnPerfEqualRow)
            ' Removes the row at once instead of marking it deleted, so no deleted-state row
            ' remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            ' Builds a complex type that describes this table to XML serialization rather than
            ' listing its columns.
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created here only to read its namespace and serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' Allows any number of elements from the XML Schema namespace, including none, which
            ' leaves room for inline schema content.
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires at least one element from the diffgram namespace, which carries the row
            ' data and its change state.
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes are fixed, so the type names the DataSet namespace and this table's
            ' type name, which lets a reader map it back to this class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingInputTrnPerfEqualDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the schema set already holds schemas for this target namespace, each one is
            ' compared with this DataSet's schema, and the method returns without adding when an
            ' identical copy is found.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim currentSchema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes our schema once so each candidate can be compared against the
                    ' same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        currentSchema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates the reusable second stream before each candidate, so a shorter
                        ' schema is not compared with leftover bytes from a longer one.
                        s2.SetLength(0)
                        currentSchema.Write(s2)
                        ' Streams of different lengths cannot match, so only equal-length
                        ' candidates go through the byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the end or the first unequal byte.
                            ' With two 500-byte schemas that first differ at byte 40, the loop
                            ' stops at position 41. Position 41 is not 500, so that candidate is
                            ' not a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of the first stream counts as a match, so the
                            ' existing schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams, including on the early return
                    ' of a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte, so this
            ' DataSet's schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
