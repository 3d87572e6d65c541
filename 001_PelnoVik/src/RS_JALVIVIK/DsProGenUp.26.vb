' Holds two typed DataTable classes nested in the DsProGenUp DataSet: a pricing input transaction
' table keyed on valuation date, fund code and settle date, and a companion Limit table. In the
' first table, InitClass builds twenty columns, their null and length rules, and a primary-key
' constraint. InitVars rebinds the column fields by name after a clone, so both methods must use
' the same column names. Typed add, find and remove helpers wrap the base Rows collection, and the
' OnRow overrides re-raise each base row event as a typed event after base handling.
' GetTypedTableSchema returns the XML schema type and adds the DataSet schema to the caller's set
' only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingInputTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change to a row is committed; handlers get the typed
        ''' row and the DataRowAction, and an exception thrown by a handler propagates out of the
        ''' call that changed the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowChanging As BoAAAUPricingInputTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change has been applied, including the add done by
        ''' either AddBoAAAUPricingInputTrnRow overload.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowChanged As BoAAAUPricingInputTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values, before it is
        ''' marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowDeleting As BoAAAUPricingInputTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAUPricingInputTrnRowDeleted As BoAAAUPricingInputTrnRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewBoAAAUPricingInputTrnRow and not yet belong to a
        ''' table; a row owned by another table is refused with an ArgumentException, and a repeated
        ''' key triple is refused by Constraint1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingInputTrnRow(ByVal row As BoAAAUPricingInputTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call; the parameters follow the column order laid
        ''' down in InitClass, because the values are assigned by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingInputTrnRow( _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal UnitsCreated As Decimal,  _
                    ByVal UnitsReInvest As Decimal,  _
                    ByVal UnitsRedeem As Decimal,  _
                    ByVal UnitsBonus As Decimal,  _
                    ByVal FlagUnitBonus As Boolean,  _
                    ByVal FlagUnitOnly As Boolean,  _
                    ByVal FlagRedeemUnitOnly As Boolean,  _
                    ByVal DollarCreated As Decimal,  _
                    ByVal DollarReinvest As Decimal,  _
                    ByVal DollarRedeem As Decimal,  _
                    ByVal DollarBonus As Decimal,  _
                    ByVal SettleDate As Date,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal EqualCreditAmt As Decimal,  _
                    ByVal EqualCreditUnit As Decimal,  _
                    ByVal ContRedeemAmt As Decimal,  _
                    ByVal ContRedeemUnit As Decimal) As BoAAAUPricingInputTrnRow
            ' NewRow goes through NewRowFromBuilder, so the result is always a
            ' BoAAAUPricingInputTrnRow and the cast cannot fail.
            Dim rowBoAAAUPricingInputTrnRow As BoAAAUPricingInputTrnRow = CType(Me.NewRow,BoAAAUPricingInputTrnRow)
            ' Position i feeds column i: index 0 goes to qValDate, 13 to SettleDate and 15 to
            ' KeyInBy, twenty entries in all. Reordering the columns in InitClass without
            ' reordering this array would send values to the wrong columns or fail type
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, FlagUnitBonus, FlagUnitOnly, FlagRedeemUnitOnly, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, SettleDate, KeyInDate, KeyInBy, EqualCreditAmt, EqualCreditUnit, ContRedeemAmt, ContRedeemUnit}
            ' Each value is checked against its column's type and MaxLength as it is set, so a
            ' 19-character qFundCode is rejected here. A Nothing entry leaves that column at its
            ' default, DBNull, which the AllowDBNull rule rejects on the add below.
            rowBoAAAUPricingInputTrnRow.ItemArray = columnValuesArray
            ' The add enforces Constraint1 and the non-null rules; if it throws, the row stays
            ' detached, the caller gets no row and the Changing and Changed events for the add are
            ' not completed.
            Me.Rows.Add(rowBoAAAUPricingInputTrnRow)
            Return rowBoAAAUPricingInputTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up by primary key, so the array must follow the key order of Constraint1:
        ''' qValDate, qFundCode, SettleDate. It returns Nothing when no row matches, and fund-code
        ''' matching follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateqFundCodeSettleDate(ByVal qValDate As Date, ByVal qFundCode As String, ByVal SettleDate As Date) As BoAAAUPricingInputTrnRow
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode, SettleDate}),BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema into an instance made by CreateInstance; InitVars
            ' then points the clone's column fields at the clone's own columns, found by name.
            Dim cln As BoAAAUPricingInputTrnDataTable = CType(MyBase.Clone,BoAAAUPricingInputTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone and Copy so that their result is this typed class, which is
            ' what lets the cast in Clone succeed.
            Return New BoAAAUPricingInputTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnEqualCreditAmt = MyBase.Columns("EqualCreditAmt")
            Me.columnEqualCreditUnit = MyBase.Columns("EqualCreditUnit")
            Me.columnContRedeemAmt = MyBase.Columns("ContRedeemAmt")
            Me.columnContRedeemUnit = MyBase.Columns("ContRedeemUnit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column an XML child element of the row when the table
            ' is written or read as XML.
            Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqValDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnFlagUnitBonus = New Global.System.Data.DataColumn("FlagUnitBonus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitBonus)
            Me.columnFlagUnitOnly = New Global.System.Data.DataColumn("FlagUnitOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagUnitOnly)
            Me.columnFlagRedeemUnitOnly = New Global.System.Data.DataColumn("FlagRedeemUnitOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagRedeemUnitOnly)
            Me.columnDollarCreated = New Global.System.Data.DataColumn("DollarCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarCreated)
            Me.columnDollarReinvest = New Global.System.Data.DataColumn("DollarReinvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarReinvest)
            Me.columnDollarRedeem = New Global.System.Data.DataColumn("DollarRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarRedeem)
            Me.columnDollarBonus = New Global.System.Data.DataColumn("DollarBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarBonus)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnEqualCreditAmt = New Global.System.Data.DataColumn("EqualCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditAmt)
            Me.columnEqualCreditUnit = New Global.System.Data.DataColumn("EqualCreditUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEqualCreditUnit)
            Me.columnContRedeemAmt = New Global.System.Data.DataColumn("ContRedeemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemAmt)
            Me.columnContRedeemUnit = New Global.System.Data.DataColumn("ContRedeemUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContRedeemUnit)
            ' The final True makes these three columns the table's PrimaryKey, which
            ' FindByqValDateqFundCodeSettleDate relies on. Two rows with the same valuation date,
            ' fund code and settle date are rejected with a ConstraintException even if every
            ' other value differs; a different settle date alone is enough to allow both.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode, Me.columnSettleDate}, true))
            ' Every column is made non-nullable, so any row added or edited must give each of the
            ' twenty columns a value; DBNull raises a NoNullAllowedException.
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' Strings longer than 18 characters are refused when assigned to qFundCode, before
            ' they ever reach the key check.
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
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy accepts at most 20 characters, enforced on assignment the same way as
            ' qFundCode.
            Me.columnKeyInBy.MaxLength = 20
            Me.columnEqualCreditAmt.AllowDBNull = false
            Me.columnEqualCreditUnit.AllowDBNull = false
            Me.columnContRedeemAmt.AllowDBNull = false
            Me.columnContRedeemUnit.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAUPricingInputTrnRow() As BoAAAUPricingInputTrnRow
            ' Returns a detached row that holds default values; the caller fills every
            ' non-nullable column and then passes it to AddBoAAAUPricingInputTrnRow(row).
            Return CType(Me.NewRow,BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is why every row created through the table is of
            ' the typed row class and the casts in the event overrides hold.
            Return New BoAAAUPricingInputTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use when it builds typed row arrays.
            Return GetType(BoAAAUPricingInputTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, so handlers of the untyped RowChanged event run before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            ' Tests the event's backing delegate so that no typed event-argument object is built
            ' when nothing is subscribed.
            If (Not (Me.BoAAAUPricingInputTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowChanged(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged but before the change: base handlers first, then the
            ' typed Changing event with the same row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingInputTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowChanging(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after the row is marked deleted, so handlers see a row whose current values
            ' can no longer be read directly.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingInputTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowDeleted(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before deletion, so typed Deleting handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingInputTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingInputTrnRowDeleting(Me, New BoAAAUPricingInputTrnRowChangeEvent(CType(e.Row,BoAAAUPricingInputTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingInputTrnRow(ByVal row As BoAAAUPricingInputTrnRow)
            ' Rows.Remove deletes and accepts at once, so no deleted row remains for a later
            ' database update; calling Delete on the row would keep it pending instead.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProGenUp is built only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenUp = New DsProGenUp()
            ' The first wildcard allows any number of elements, including none, from the XML
            ' Schema namespace; Decimal.MaxValue stands for an unbounded count, and Lax validates
            ' only what it can resolve.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs stays at its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tie the XML to this DataSet's namespace and to the table
            ' type by name, so a reader can tell which typed table to build.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAUPricingInputTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is written out and compared before it is added, because the same set may
            ' already hold one or more schemas for the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate schema is written, so lengths and
                        ' bytes are never mixed up between candidates.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; only same-sized schemas
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time and stops at the end of s1
                            ' or at the first byte that differs. With two 500-byte schemas that
                            ' differ at the 120th byte, s1 stops at position 120, which is not
                            ' 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set and the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return above and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte; after
            ' this, a later call with the same set finds the copy and returns early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAUPricingInputTrnLimitDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingInputTrnLimitRow)
        
        ''' <summary>
        ''' Sets the table name, then runs InitClass between BeginInit and EndInit, so the table's
        ''' setup is finished by EndInit as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAUPricingInputTrnLimit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the source
        ''' DataSet's, so otherwise the values are inherited from the DataSet this table ends up in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so two culture objects with the
            ' same name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, as they have no DataSet-level
            ' value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialized data, and InitVars then
            ' runs before the table is used, because InitClass is not called on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the stored column object directly, with no lookup by name, for use in
        ''' expressions, sorting or binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsCreated
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by columnUnitsReinvest; Visual Basic names are case-insensitive, so this spelling
        ''' refers to the same field as any other casing of it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsReinvestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsReinvest
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
