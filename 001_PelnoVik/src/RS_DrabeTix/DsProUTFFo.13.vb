' Holds two strongly typed tables nested in the DsProUTFFo DataSet. Both carry the same 20 columns
' describing pricing-input transactions for a fund on a valuation date. The first table builds its
' columns in InitClass with a three-column primary key (qValDate, qFundCode, SettleDate), adds and
' finds rows by that key, and raises typed row events after the base events. It also publishes an
' XML schema type and registers the DataSet schema only once per schema set. The second table
' shows its constructors and column accessors; its constructors use the
' BeginInit/InitClass/EndInit and InitVars pattern. Column order set in InitClass fixes the
' positions used by ItemArray, so both must change together.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class BoAAAUPricingInputTrnSettleDateDataTable
            Inherits TypedTableBase(Of BoAAAUPricingInputTrnSettleDateRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the base table removes or marks the row, with the
            ''' row cast to the typed row class and the DataRowAction of the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnSettleDateRowDeleting As BoAAAUPricingInputTrnSettleDateRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened; handlers get the same typed
            ''' row and action that the base DataRowChangeEventArgs carried.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnSettleDateRowDeleted As BoAAAUPricingInputTrnSettleDateRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAUPricingInputTrnSettleDateRow(ByVal row As BoAAAUPricingInputTrnSettleDateRow)
                ' The row should come from NewBoAAAUPricingInputTrnSettleDateRow on this table.
                ' Rows.Add throws if the row already belongs to a table, breaks the unique key, or
                ' leaves a non-null column empty.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAUPricingInputTrnSettleDateRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal UnitsCreated As Decimal, ByVal UnitsReInvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal FlagUnitBonus As Boolean, ByVal FlagUnitOnly As Boolean, ByVal FlagRedeemUnitOnly As Boolean, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal SettleDate As Date, ByVal EqualCreditAmt As Decimal, ByVal EqualCreditUnit As Decimal, ByVal ContRedeemAmt As Decimal, ByVal ContRedeemUnit As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAUPricingInputTrnSettleDateRow
                ' NewRow goes through NewRowFromBuilder below, which is why the cast to the typed
                ' row class succeeds.
                Dim rowBoAAAUPricingInputTrnSettleDateRow As BoAAAUPricingInputTrnSettleDateRow = CType(Me.NewRow,BoAAAUPricingInputTrnSettleDateRow)
                ' The values must follow the column order created in InitClass. Position 0 is
                ' qValDate, 13 is SettleDate and 19 is KeyInBy, 20 values in all. Reordering
                ' either list silently puts values into the wrong columns, or fails on type
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, FlagUnitBonus, FlagUnitOnly, FlagRedeemUnitOnly, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, SettleDate, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value against its column. A KeyInBy
                ' longer than 20 characters or a qFundCode longer than 18 is rejected. A Nothing
                ' entry leaves the column's default DBNull, which the AllowDBNull = false rules
                ' then refuse.
                rowBoAAAUPricingInputTrnSettleDateRow.ItemArray = columnValuesArray
                ' Adding enforces Constraint1. A second row with the same qValDate, qFundCode and
                ' SettleDate as an existing row raises a ConstraintException, and the first row is
                ' left unchanged.
                Me.Rows.Add(rowBoAAAUPricingInputTrnSettleDateRow)
                Return rowBoAAAUPricingInputTrnSettleDateRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqValDateqFundCodeSettleDate(ByVal qValDate As Date, ByVal qFundCode As String, ByVal SettleDate As Date) As BoAAAUPricingInputTrnSettleDateRow
                ' Rows.Find works only because Constraint1 was made the primary key. The key
                ' values must be given in key order: date, fund code, settle date. For example,
                ' Find(#1/2/2024#, "F1", #1/4/2024#) returns the matching row, or Nothing when
                ' none matches.
                Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode, SettleDate}),BoAAAUPricingInputTrnSettleDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance.
                ' The private column fields of that copy start empty, so InitVars must rebind them
                ' by name before the clone's typed accessors are used.
                Dim cln As BoAAAUPricingInputTrnSettleDateDataTable = CType(MyBase.Clone,BoAAAUPricingInputTrnSettleDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Clone and Copy in the base class use this to obtain the typed subclass. Without
                ' it the result would be a plain DataTable and the cast in Clone would fail.
                Return New BoAAAUPricingInputTrnSettleDateDataTable()
            End Function
            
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
                ' Columns are created and added in a fixed sequence. That sequence defines the
                ' ItemArray positions used by AddBoAAAUPricingInputTrnSettleDateRow, and it is
                ' also the column order seen in serialized output.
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
                ' Must come after all three key columns are added. Passing true as the last
                ' argument makes this unique constraint the table's primary key, which Rows.Find
                ' needs. The key rejects duplicates of the combined (qValDate, qFundCode,
                ' SettleDate) value, not of each column alone.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqValDate, Me.columnqFundCode, Me.columnSettleDate}, true))
                ' From here every column is marked non-nullable, so a row cannot be added with any
                ' column left as DBNull.
                Me.columnqValDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes longer than 18 characters are rejected when assigned.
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
                ' KeyInBy values longer than 20 characters are rejected when assigned.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAUPricingInputTrnSettleDateRow() As BoAAAUPricingInputTrnSettleDateRow
                ' Returns a detached typed row carrying this table's schema. It joins the table
                ' only when passed to AddBoAAAUPricingInputTrnSettleDateRow or Rows.Add.
                Return CType(Me.NewRow,BoAAAUPricingInputTrnSettleDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, so every row this table creates is the typed
                ' row class.
                Return New BoAAAUPricingInputTrnSettleDateRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it creates typed row arrays.
                Return GetType(BoAAAUPricingInputTrnSettleDateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first and the typed event follows. The check on the
                ' event's backing delegate skips building event arguments when no one has
                ' subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAUPricingInputTrnSettleDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnSettleDateRowChanged(Me, New BoAAAUPricingInputTrnSettleDateRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnSettleDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is committed. An exception thrown by a handler
                ' of the base or typed event cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAUPricingInputTrnSettleDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnSettleDateRowChanging(Me, New BoAAAUPricingInputTrnSettleDateRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnSettleDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after deletion, using the same cast of e.Row that the other forwarding
                ' methods use.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAUPricingInputTrnSettleDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnSettleDateRowDeleted(Me, New BoAAAUPricingInputTrnSettleDateRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnSettleDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is deleted, so handlers can still read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAUPricingInputTrnSettleDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnSettleDateRowDeleting(Me, New BoAAAUPricingInputTrnSettleDateRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnSettleDateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAUPricingInputTrnSettleDateRow(ByVal row As BoAAAUPricingInputTrnSettleDateRow)
                ' Rows.Remove deletes the row and accepts the change at once. Unlike Delete on the
                ' row, no Deleted row stays behind to be written back later.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Supplies the complex type that XML serialization uses for this table. A
                ' throwaway DsProUTFFo instance provides the namespace and the full DataSet
                ' schema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' Wildcard for zero or more elements from the XML Schema namespace, so an inline
                ' schema may precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Wildcard that must occur at least once, for the diffgram element carrying the
                ' table's rows.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's namespace, tying the type to the
                ' matching schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Records the typed table's class name so the reader can identify which table type
                ' the element holds.
                attribute2.FixedValue = "BoAAAUPricingInputTrnSettleDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable form of the whole DataSet schema. At most one copy should end up in
                ' xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for this target namespace, each one is compared byte
                ' for byte with this one. An identical schema is not added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, then reread from position 0 for each
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes from the previous
                            ' schema do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule out a match cheaply. Only equal-length
                            ' serializations are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together until the end of s1 or the first
                                ' differing byte. For streams of 4 bytes that differ at the third
                                ' byte, the loop stops with s1.Position at 3.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is reused and the method returns without adding dsSchema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return, so both memory streams
                        ' are closed either way.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no stored schema is
                ' byte-identical, so dsSchema is added exactly once per such call.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAUPricingInputTrnPerfEqualDataTable
            Inherits TypedTableBase(Of BoAAAUPricingInputTrnPerfEqualRow)
            
            ''' <summary>
            ''' This and the following column fields are what the matching Column properties below
            ''' return, and they are Nothing until assigned.
            ''' </summary>
            Private columnqValDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnUnitsCreated As DataColumn
            
            Private columnUnitsReInvest As DataColumn
            
            Private columnUnitsRedeem As DataColumn
            
            Private columnUnitsBonus As DataColumn
            
            Private columnFlagUnitBonus As DataColumn
            
            Private columnFlagUnitOnly As DataColumn
            
            Private columnFlagRedeemUnitOnly As DataColumn
            
            Private columnDollarCreated As DataColumn
            
            Private columnDollarReinvest As DataColumn
            
            Private columnDollarRedeem As DataColumn
            
            Private columnDollarBonus As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnEqualCreditAmt As DataColumn
            
            Private columnEqualCreditUnit As DataColumn
            
            Private columnContRedeemAmt As DataColumn
            
            Private columnContRedeemUnit As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built, so the table is already
                ' named while InitClass runs.
                Me.TableName = "BoAAAUPricingInputTrnPerfEqual"
                ' BeginInit and EndInit bracket InitClass, so column and constraint setup is
                ' treated as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing table without copying its columns
                ' or rows. table.DataSet is read directly, so the source table must belong to a
                ' DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values. Settings the source inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two culture
                ' objects with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from serialized data. InitVars then
                ' rebinds the private column fields by name, since InitClass is not run on this
                ' path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As DataColumn
                Get
                    ' Returns the stored column, so callers can use it as a typed index into rows;
                    ' it is Nothing if the field was never bound.
                    Return Me.columnqValDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Gives access to the fund-code column for lookups and row indexing without
                    ' hard-coding the column name.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCreatedColumn() As DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReInvestColumn() As DataColumn
                Get
                    Return Me.columnUnitsReInvest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsRedeemColumn() As DataColumn
                Get
                    ' Like the other accessors here, this adds no validation and just returns the
                    ' field set when the table was built or rebound.
                    Return Me.columnUnitsRedeem
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitBonusColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitBonus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagUnitOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagUnitOnly
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FlagRedeemUnitOnlyColumn() As DataColumn
                Get
                    Return Me.columnFlagRedeemUnitOnly
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarCreatedColumn() As DataColumn
                Get
                    ' Returns the same DataColumn object on every call while the table's columns
                    ' are unchanged, so comparing references against it is reliable.
                    Return Me.columnDollarCreated
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarReinvestColumn() As DataColumn
                Get
                    Return Me.columnDollarReinvest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarRedeemColumn() As DataColumn
                Get
                    Return Me.columnDollarRedeem
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DollarBonusColumn() As DataColumn
                Get
                    ' The last accessor shown; each Column property maps one private field with no
                    ' conversion or lookup at call time.
                    Return Me.columnDollarBonus
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
