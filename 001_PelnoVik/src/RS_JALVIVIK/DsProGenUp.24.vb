' Defines two typed DataTable classes nested in the DsProGenUp DataSet.
' BoAAAUPricingInputTrnFinalDataTable holds seventeen non-null columns with a three-column primary
' key on qValDate, qFundCode and SettleDate. It offers typed add, find, new and remove methods,
' and re-raises the base row events as typed events. InitClass builds the columns; InitVars
' re-binds the column fields by name after a clone, so typed access reaches the right column
' objects. GetTypedTableSchema describes the table for XML serialization and adds the DataSet
' schema to the caller's schema set at most once per identical schema. spRollNAVDataTable shows
' its constructors, including one that copies table-level settings from an untyped table, plus a
' row count and a typed indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class BoAAAUPricingInputTrnFinalDataTable
            Inherits TypedTableBase(Of BoAAAUPricingInputTrnFinalRow)
            
            ''' <summary>
            ''' Returns the column field that InitClass or InitVars assigned, so callers can use the
            ''' typed column object instead of a name lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' EqualCreditAmt holds a Decimal and is marked non-null in InitClass, like every other
            ''' column here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditAmtColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditUnitColumn() As DataColumn
                Get
                    Return Me.columnEqualCreditUnit
                End Get
            End Property
            
            ''' <summary>
            ''' ContRedeemAmt and ContRedeemUnit are the last two ordinals, so they are the final
            ''' two entries in the ItemArray built by the long AddBoAAAUPricingInputTrnFinalRow
            ''' overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemAmtColumn() As DataColumn
                Get
                    Return Me.columnContRedeemAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemUnitColumn() As DataColumn
                Get
                    Return Me.columnContRedeemUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingInputTrnFinalRow
                Get
                    ' An out-of-range index throws from the DataRowCollection. The cast succeeds
                    ' because NewRowFromBuilder makes every row this table creates a
                    ' BoAAAUPricingInputTrnFinalRow.
                    Return CType(Me.Rows(index),BoAAAUPricingInputTrnFinalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handling, and only when a handler is
            ''' attached; the other three events follow the same pattern from their matching
            ''' overrides.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnFinalRowChanging As BoAAAUPricingInputTrnFinalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnFinalRowChanged As BoAAAUPricingInputTrnFinalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnFinalRowDeleting As BoAAAUPricingInputTrnFinalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAUPricingInputTrnFinalRowDeleted As BoAAAUPricingInputTrnFinalRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAUPricingInputTrnFinalRow(ByVal row As BoAAAUPricingInputTrnFinalRow)
                ' Rows.Add enforces the table rules. A row already in another table fails, a null
                ' in any column raises NoNullAllowedException, and a repeated key triple raises
                ' ConstraintException through Constraint1.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAUPricingInputTrnFinalRow( _
                        ByVal qValDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal SettleDate As Date,  _
                        ByVal UnitsCreated As Decimal,  _
                        ByVal UnitsReInvest As Decimal,  _
                        ByVal UnitsRedeem As Decimal,  _
                        ByVal UnitsBonus As Decimal,  _
                        ByVal DollarCreated As Decimal,  _
                        ByVal DollarReinvest As Decimal,  _
                        ByVal DollarRedeem As Decimal,  _
                        ByVal DollarBonus As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal EqualCreditAmt As Decimal,  _
                        ByVal EqualCreditUnit As Decimal,  _
                        ByVal ContRedeemAmt As Decimal,  _
                        ByVal ContRedeemUnit As Decimal) As BoAAAUPricingInputTrnFinalRow
                ' NewRow goes through NewRowFromBuilder, so the result is already the typed row
                ' class and the cast holds.
                Dim rowBoAAAUPricingInputTrnFinalRow As BoAAAUPricingInputTrnFinalRow = CType(Me.NewRow,BoAAAUPricingInputTrnFinalRow)
                ' Array order must match the column order InitClass created. For example, KeyInBy
                ' is the thirteenth entry because it is the thirteenth column added; swapping two
                ' Decimal arguments would silently store values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, SettleDate, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, KeyInDate, KeyInBy, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit}
                ' Assigning ItemArray converts and checks each value against its column. For
                ' example, a qFundCode longer than 15 characters fails here because of its
                ' MaxLength.
                rowBoAAAUPricingInputTrnFinalRow.ItemArray = columnValuesArray
                ' The unique and non-null checks run at this point, so a duplicate key throws
                ' before the row is returned.
                Me.Rows.Add(rowBoAAAUPricingInputTrnFinalRow)
                Return rowBoAAAUPricingInputTrnFinalRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqValDateqFundCodeSettleDate(ByVal qValDate As Date, ByVal qFundCode As String, ByVal SettleDate As Date) As BoAAAUPricingInputTrnFinalRow
                ' Rows.Find searches the primary key set by Constraint1, so the array must follow
                ' the key order qValDate, qFundCode, SettleDate. It returns Nothing when no row
                ' matches, and string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode, SettleDate}),BoAAAUPricingInputTrnFinalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance obtained from
                ' CreateInstance, but the typed column fields of that instance still need binding.
                Dim cln As BoAAAUPricingInputTrnFinalDataTable = CType(MyBase.Clone,BoAAAUPricingInputTrnFinalDataTable)
                ' Without this, the clone's typed column properties would not point at the clone's
                ' own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance lets the base Clone and Copy produce this typed class
                ' instead of a plain DataTable.
                Return New BoAAAUPricingInputTrnFinalDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name; a name absent from Columns yields Nothing,
                ' leaving that field unset.
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
                Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
                Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
                Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
                Me.columnDollarCreated = MyBase.Columns("DollarCreated")
                Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
                Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
                Me.columnDollarBonus = MyBase.Columns("DollarBonus")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
                Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
                Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
                Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ordinal, which ItemArray
                ' in AddBoAAAUPricingInputTrnFinalRow relies on.
                Me.columnqValDate = New DataColumn("qValDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCreated)
                Me.columnUnitsReInvest = New DataColumn("UnitsReInvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsReInvest)
                Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsRedeem)
                Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonus)
                Me.columnDollarCreated = New DataColumn("DollarCreated", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarCreated)
                Me.columnDollarReinvest = New DataColumn("DollarReinvest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarReinvest)
                Me.columnDollarRedeem = New DataColumn("DollarRedeem", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarRedeem)
                Me.columnDollarBonus = New DataColumn("DollarBonus", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarBonus)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnEqualCreditAmt = New DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEqualCreditAmt)
                Me.columnEqualCreditUnit = New DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEqualCreditUnit)
                Me.columnContRedeemAmt = New DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContRedeemAmt)
                Me.columnContRedeemUnit = New DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContRedeemUnit)
                ' Passing true makes Constraint1 the primary key as well as a unique rule. For
                ' example, two rows that share qValDate, qFundCode and SettleDate cannot both be
                ' added, and Find depends on this key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqValDate, Me.columnqFundCode, Me.columnSettleDate}, true))
                ' No column allows DBNull and none sets a DefaultValue, so every one of the
                ' seventeen values must be supplied before a row is added.
                Me.columnqValDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode accepts at most 15 characters; longer strings are rejected when
                ' assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleDate.AllowDBNull = false
                Me.columnUnitsCreated.AllowDBNull = false
                Me.columnUnitsReInvest.AllowDBNull = false
                Me.columnUnitsRedeem.AllowDBNull = false
                Me.columnUnitsBonus.AllowDBNull = false
                Me.columnDollarCreated.AllowDBNull = false
                Me.columnDollarReinvest.AllowDBNull = false
                Me.columnDollarRedeem.AllowDBNull = false
                Me.columnDollarBonus.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy accepts at most 50 characters.
                Me.columnKeyInBy.MaxLength = 50
                Me.columnEqualCreditAmt.AllowDBNull = false
                Me.columnEqualCreditUnit.AllowDBNull = false
                Me.columnContRedeemAmt.AllowDBNull = false
                Me.columnContRedeemUnit.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAUPricingInputTrnFinalRow() As BoAAAUPricingInputTrnFinalRow
                ' Returns a detached row whose columns are all DBNull. Calling
                ' AddBoAAAUPricingInputTrnFinalRow on it before setting every column fails the
                ' non-null checks.
                Return CType(Me.NewRow,BoAAAUPricingInputTrnFinalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it creates a row, which is what makes NewRow and
                ' Rows hold the typed row class.
                Return New BoAAAUPricingInputTrnFinalRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use, for example when it builds typed
                ' row arrays.
                Return GetType(BoAAAUPricingInputTrnFinalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before the typed event fires. The null check skips building the typed event
                ' arguments when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAUPricingInputTrnFinalRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnFinalRowChanged(Me, New BoAAAUPricingInputTrnFinalRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnFinalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler on the typed Changing event runs before the change is committed, so an
                ' exception thrown there stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAUPricingInputTrnFinalRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnFinalRowChanging(Me, New BoAAAUPricingInputTrnFinalRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnFinalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed on is already in Deleted state, so reading its current values
                ' from a handler fails.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAUPricingInputTrnFinalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnFinalRowDeleted(Me, New BoAAAUPricingInputTrnFinalRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnFinalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, while its values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAUPricingInputTrnFinalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAUPricingInputTrnFinalRowDeleting(Me, New BoAAAUPricingInputTrnFinalRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnFinalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAUPricingInputTrnFinalRow(ByVal row As BoAAAUPricingInputTrnFinalRow)
                ' Rows.Remove drops the row outright instead of leaving it marked Deleted. A later
                ' update through a data adapter therefore sends no delete for it; use the row's
                ' Delete method when a pending deletion is needed.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The returned complex type is what the XmlSchemaProvider contract hands back to
                ' XmlSerializer to describe this table.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' The new DsProGenUp instance is used only for its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands in for an unbounded occurrence count, so any number of
                ' schema elements may precede the diffgram element.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one element in the diffgram namespace must follow, which carries the
                ' table's rows.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader match the XML back to this DataSet's
                ' namespace and this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAUPricingInputTrnFinalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added to xs only if no schema with the same target
                ' namespace is already byte-for-byte identical, so repeated calls do not register
                ' duplicates.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schemaEntry As Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate in the
                        ' same namespace is serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schemaEntry = CType(schemas.Current,Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' leftover bytes from a longer previous schema.
                            s2.SetLength(0)
                            schemaEntry.Write(s2)
                            ' Lengths are compared first, so candidates of a different size are
                            ' skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' For example, with two 900-byte streams that differ at byte 40,
                                ' Position ends at 41 and the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the
                                ' identical schema is already present and the type returns without
                                ' adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none matched byte-for-byte;
                ' then the DataSet schema is registered.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spRollNAVDataTable
            Inherits TypedTableBase(Of spRollNAVRow)
            
            ''' <summary>
            ''' Creates an empty spRollNAV table with its column setup wrapped in BeginInit and
            ''' EndInit, so initialization checks are applied once at EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRollNAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Builds a typed table from an existing untyped one. The source table must belong
                ' to a DataSet, because table.DataSet is read without a check.
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where the source differs from its DataSet, so otherwise
                ' the new table takes the values of whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two distinct culture objects with
                ' the same name count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally. Columns and rows are not
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table's contents from the serialization data,
                ' and InitVars then binds the column fields by name to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Like the other table's Count, this includes rows marked Deleted until
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRollNAVRow
                Get
                    ' An out-of-range index throws from the DataRowCollection, and the cast
                    ' expects every stored row to be an spRollNAVRow.
                    Return CType(Me.Rows(index),spRollNAVRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
