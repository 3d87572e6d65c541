' Nested typed table classes of the dsCALSAVODer DataSet. One table holds settings keyed by the
' pair (qStockCode, qUnderlyingCode), and the other holds records keyed around qStockCode and
' PeriodNo. In the underlying table, InitClass builds the columns and constraints once, and
' InitVars looks the same columns up again by name, so the cached column fields stay correct after
' Clone or deserialization. NewRowFromBuilder makes every row the typed row class, which is what
' lets the add, find and event methods cast without checks. Base DataTable row notifications are
' re-raised as typed events. GetTypedTableSchema supplies the serialization schema and adds the
' DataSet schema to a schema set only if an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RenvaNor
    
    Partial Public Class dsCALSAVODer
        Inherits DataSet
        
        Partial Public Class aaDerUnderlyingCalsavoDataTable
            Inherits TypedTableBase(Of aaDerUnderlyingCalsavoRow)
            
            ''' <summary>
            ''' The typed events carry the row already cast to aaDerUnderlyingCalsavoRow, together with
            ''' the change action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowChanged As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read the row's current values at this point.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleting As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row's RowState has become Deleted, so reading
            ''' current-version values of e.Row in a handler throws; handlers must ask for the
            ''' original version instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleted As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, then returns it so the caller can keep
            ''' a reference to the attached row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDerUnderlyingCalsavoRow( _
                        ByVal qStockCode As String,  _
                        ByVal qUnderlyingCode As String,  _
                        ByVal UnderlyingName As String,  _
                        ByVal UnderlyingOthCode As String,  _
                        ByVal UnderlyingCurrency As String,  _
                        ByVal SpotPrice As Double,  _
                        ByVal iContractMultiple As Integer,  _
                        ByVal iContractRndOption As Integer,  _
                        ByVal iContractRndDecimal As Integer,  _
                        ByVal GearingRatio As Integer,  _
                        ByVal CallableFlag As Integer,  _
                        ByVal KOSettLag As Integer,  _
                        ByVal KORebatePerc As Double,  _
                        ByVal KOObservation As String,  _
                        ByVal KIObservation As String,  _
                        ByVal FixedStrikePrice As Boolean,  _
                        ByVal FixedCallStrikePrice As Boolean,  _
                        ByVal FixedKOPrice As Boolean,  _
                        ByVal FixedKIPrice As Boolean,  _
                        ByVal FStrikePricePerc As Double,  _
                        ByVal FStrikePrice As Double,  _
                        ByVal FCallStrikePricePerc As Double,  _
                        ByVal FCallStrikePrice As Double,  _
                        ByVal FKOPricePerc As Double,  _
                        ByVal FKOPrice As Double,  _
                        ByVal FKIPricePerc As Double,  _
                        ByVal FKIPrice As Double,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KOStepDownPerc As Double) As aaDerUnderlyingCalsavoRow
                Dim row As aaDerUnderlyingCalsavoRow = CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
                ' The 30 values are matched to columns by position only: index 0 goes to
                ' qStockCode and index 29 to KOStepDownPerc. Swapping two Double arguments such as
                ' FStrikePricePerc and FStrikePrice would store both values in the wrong columns
                ' without any error.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, UnderlyingName, UnderlyingOthCode, UnderlyingCurrency, SpotPrice, iContractMultiple, iContractRndOption, iContractRndDecimal, GearingRatio, CallableFlag, KOSettLag, KORebatePerc, KOObservation, KIObservation, FixedStrikePrice, FixedCallStrikePrice, FixedKOPrice, FixedKIPrice, FStrikePricePerc, FStrikePrice, FCallStrikePricePerc, FCallStrikePrice, FKOPricePerc, FKOPrice, FKIPricePerc, FKIPrice, KeyInBy, KeyInDate, KOStepDownPerc}
                ' Setting ItemArray converts each value to its column type and checks MaxLength.
                ' For example, a four-character UnderlyingCurrency exceeds the limit of 3 and
                ' throws before the row is ever added.
                row.ItemArray = columnValuesArray
                ' Null and unique-key checks run here; if one fails, the row stays detached and
                ' the method never reaches the Return.
                Me.Rows.Add(row)
                Return row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeqUnderlyingCode(ByVal qStockCode As String, ByVal qUnderlyingCode As String) As aaDerUnderlyingCalsavoRow
                ' Rows.Find searches by primary key, which is the pair set as Constraint1 in
                ' InitClass, so the values must be given in that order: stock code first, then
                ' underlying code. When no row matches, Find returns Nothing and the cast passes
                ' Nothing through to the caller.
                Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode}),aaDerUnderlyingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and it creates the new table
                ' through CreateInstance, so the cast to the typed class succeeds. The clone's
                ' cached column fields start empty until InitVars binds them to the clone's own
                ' columns.
                Dim cln As aaDerUnderlyingCalsavoDataTable = CType(MyBase.Clone,aaDerUnderlyingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations such as Clone create new tables through this method, so
                ' returning the typed class is what keeps copies strongly typed.
                Return New aaDerUnderlyingCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and gives Nothing when no column of that name
                ' exists. A column renamed in InitClass must be renamed here too, or its cached
                ' field is left empty after cloning.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqUnderlyingCode = MyBase.Columns("qUnderlyingCode")
                Me.columnUnderlyingName = MyBase.Columns("UnderlyingName")
                Me.columnUnderlyingOthCode = MyBase.Columns("UnderlyingOthCode")
                Me.columnUnderlyingCurrency = MyBase.Columns("UnderlyingCurrency")
                Me.columnSpotPrice = MyBase.Columns("SpotPrice")
                Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
                Me.columniContractRndOption = MyBase.Columns("iContractRndOption")
                Me.columniContractRndDecimal = MyBase.Columns("iContractRndDecimal")
                Me.columnGearingRatio = MyBase.Columns("GearingRatio")
                Me.columnCallableFlag = MyBase.Columns("CallableFlag")
                Me.columnKOSettLag = MyBase.Columns("KOSettLag")
                Me.columnKORebatePerc = MyBase.Columns("KORebatePerc")
                Me.columnKOObservation = MyBase.Columns("KOObservation")
                Me.columnKIObservation = MyBase.Columns("KIObservation")
                Me.columnFixedStrikePrice = MyBase.Columns("FixedStrikePrice")
                Me.columnFixedCallStrikePrice = MyBase.Columns("FixedCallStrikePrice")
                Me.columnFixedKOPrice = MyBase.Columns("FixedKOPrice")
                Me.columnFixedKIPrice = MyBase.Columns("FixedKIPrice")
                Me.columnFStrikePricePerc = MyBase.Columns("FStrikePricePerc")
                Me.columnFStrikePrice = MyBase.Columns("FStrikePrice")
                Me.columnFCallStrikePricePerc = MyBase.Columns("FCallStrikePricePerc")
                Me.columnFCallStrikePrice = MyBase.Columns("FCallStrikePrice")
                Me.columnFKOPricePerc = MyBase.Columns("FKOPricePerc")
                Me.columnFKOPrice = MyBase.Columns("FKOPrice")
                Me.columnFKIPricePerc = MyBase.Columns("FKIPricePerc")
                Me.columnFKIPrice = MyBase.Columns("FKIPrice")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKOStepDownPerc = MyBase.Columns("KOStepDownPerc")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions in ItemArray, which
                ' AddaaDerUnderlyingCalsavoRow relies on.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Each column object is stored in its field before it is added, so the field and
                ' the Columns collection refer to the same instance.
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqUnderlyingCode = New DataColumn("qUnderlyingCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUnderlyingCode)
                Me.columnUnderlyingName = New DataColumn("UnderlyingName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingName)
                Me.columnUnderlyingOthCode = New DataColumn("UnderlyingOthCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingOthCode)
                Me.columnUnderlyingCurrency = New DataColumn("UnderlyingCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingCurrency)
                Me.columnSpotPrice = New DataColumn("SpotPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpotPrice)
                Me.columniContractMultiple = New DataColumn("iContractMultiple", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
                Me.columniContractRndOption = New DataColumn("iContractRndOption", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractRndOption)
                Me.columniContractRndDecimal = New DataColumn("iContractRndDecimal", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractRndDecimal)
                Me.columnGearingRatio = New DataColumn("GearingRatio", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGearingRatio)
                Me.columnCallableFlag = New DataColumn("CallableFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallableFlag)
                Me.columnKOSettLag = New DataColumn("KOSettLag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOSettLag)
                Me.columnKORebatePerc = New DataColumn("KORebatePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKORebatePerc)
                Me.columnKOObservation = New DataColumn("KOObservation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOObservation)
                Me.columnKIObservation = New DataColumn("KIObservation", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKIObservation)
                Me.columnFixedStrikePrice = New DataColumn("FixedStrikePrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedStrikePrice)
                Me.columnFixedCallStrikePrice = New DataColumn("FixedCallStrikePrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedCallStrikePrice)
                Me.columnFixedKOPrice = New DataColumn("FixedKOPrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedKOPrice)
                Me.columnFixedKIPrice = New DataColumn("FixedKIPrice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedKIPrice)
                Me.columnFStrikePricePerc = New DataColumn("FStrikePricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFStrikePricePerc)
                Me.columnFStrikePrice = New DataColumn("FStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFStrikePrice)
                Me.columnFCallStrikePricePerc = New DataColumn("FCallStrikePricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCallStrikePricePerc)
                Me.columnFCallStrikePrice = New DataColumn("FCallStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCallStrikePrice)
                Me.columnFKOPricePerc = New DataColumn("FKOPricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKOPricePerc)
                Me.columnFKOPrice = New DataColumn("FKOPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKOPrice)
                Me.columnFKIPricePerc = New DataColumn("FKIPricePerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKIPricePerc)
                Me.columnFKIPrice = New DataColumn("FKIPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKIPrice)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKOStepDownPerc = New DataColumn("KOStepDownPerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOStepDownPerc)
                ' Passing True makes this unique constraint the table's primary key, which
                ' FindByqStockCodeqUnderlyingCode depends on. It also means two rows may not share
                ' the same stock code and underlying code pair.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode}, true))
                ' Both key columns are set non-nullable and capped at 50 characters, so a key
                ' value longer than that is rejected when assigned.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqUnderlyingCode.AllowDBNull = false
                Me.columnqUnderlyingCode.MaxLength = 50
                Me.columnUnderlyingName.AllowDBNull = false
                ' UnderlyingName allows up to 200 characters, more than any other string column
                ' here.
                Me.columnUnderlyingName.MaxLength = 200
                Me.columnUnderlyingOthCode.AllowDBNull = false
                Me.columnUnderlyingOthCode.MaxLength = 50
                Me.columnUnderlyingCurrency.AllowDBNull = false
                ' UnderlyingCurrency is capped at three characters, so longer values are rejected
                ' when assigned.
                Me.columnUnderlyingCurrency.MaxLength = 3
                ' Every column in this table is non-nullable, so a row built with
                ' NewaaDerUnderlyingCalsavoRow must have every field set before it is added.
                Me.columnSpotPrice.AllowDBNull = false
                Me.columniContractMultiple.AllowDBNull = false
                Me.columniContractRndOption.AllowDBNull = false
                Me.columniContractRndDecimal.AllowDBNull = false
                Me.columnGearingRatio.AllowDBNull = false
                Me.columnCallableFlag.AllowDBNull = false
                Me.columnKOSettLag.AllowDBNull = false
                Me.columnKORebatePerc.AllowDBNull = false
                Me.columnKOObservation.AllowDBNull = false
                ' The two observation columns are strings capped at 50 characters, unlike the
                ' numeric and flag columns around them, which have no length limit.
                Me.columnKOObservation.MaxLength = 50
                Me.columnKIObservation.AllowDBNull = false
                Me.columnKIObservation.MaxLength = 50
                ' The four Fixed flags are Boolean columns. Because they are non-nullable, a new
                ' row needs an explicit True or False in each one.
                Me.columnFixedStrikePrice.AllowDBNull = false
                Me.columnFixedCallStrikePrice.AllowDBNull = false
                Me.columnFixedKOPrice.AllowDBNull = false
                Me.columnFixedKIPrice.AllowDBNull = false
                Me.columnFStrikePricePerc.AllowDBNull = false
                Me.columnFStrikePrice.AllowDBNull = false
                Me.columnFCallStrikePricePerc.AllowDBNull = false
                Me.columnFCallStrikePrice.AllowDBNull = false
                Me.columnFKOPricePerc.AllowDBNull = false
                Me.columnFKOPrice.AllowDBNull = false
                Me.columnFKIPricePerc.AllowDBNull = false
                Me.columnFKIPrice.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is capped at 50 characters; KeyInDate just below is a non-nullable Date,
                ' so both must be set before a row is added.
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKOStepDownPerc.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDerUnderlyingCalsavoRow() As aaDerUnderlyingCalsavoRow
                ' The row returned here is detached. It is not part of the table until it is
                ' passed to AddaaDerUnderlyingCalsavoRow.
                Return CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates, whether through NewRow, loading or cloning, is an
                ' aaDerUnderlyingCalsavoRow. This is what makes the typed casts in this class valid.
                Return New aaDerUnderlyingCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it builds arrays of rows, so those arrays hold
            ''' the typed row class rather than plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDerUnderlyingCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed ones.
                MyBase.OnRowChanged(e)
                ' This tests the event's backing delegate, so no typed event object is allocated
                ' when nothing is subscribed.
                If (Not (Me.aaDerUnderlyingCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast is valid because NewRowFromBuilder only creates
                    ' aaDerUnderlyingCalsavoRow instances. e.Action is passed through unchanged,
                    ' so handlers can tell an add from a change or a commit.
                    RaiseEvent aaDerUnderlyingCalsavoRowChanged(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging is raised before a proposed value is applied; an exception thrown by
                ' a handler propagates out and the change does not take effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowChanging(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Same order as the other overrides: base notification first, then the typed
                ' event, only if someone is listening.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleted(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the deletion is applied, so a handler throwing here stops the
                ' delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleting(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' pending delete remains for a later update to send to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Describes the table for XML serialization as a sequence of wildcard elements
                ' plus two fixed attributes that name the DataSet namespace and this table's type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace
                ' and validates them leniently (Lax).
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data and its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes have fixed values, so serialized XML must name this exact
                ' DataSet namespace and the table type aaDerUnderlyingCalsavoDataTable.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerUnderlyingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the schema set already has schemas for this target namespace, the code checks
                ' whether one of them is byte-for-byte identical before adding anything.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate schema is
                        ' then written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied first to keep an
                            ' earlier, longer schema from leaving trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter. A candidate of a different
                            ' length cannot match and is skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' This loop reads one byte from each stream per test and stops at
                                ' the first mismatch or when s1 has been read to the end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 was read to the end, every byte matched. For example, with
                                ' two candidates where the first differs in length and the second
                                ' is identical, the method returns here on the second one without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is added exactly once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDerCouponEventMngtCalsavoDataTable
            Inherits TypedTableBase(Of aaDerCouponEventMngtCalsavoRow)
            
            ''' <summary>
            ''' Cached column references for the coupon table. Typed accessors such as
            ''' qStockCodeColumn return these fields instead of looking columns up by name.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnPeriodNo As DataColumn
            
            Private columnStartDate As DataColumn
            
            Private columnEndDate As DataColumn
            
            Private columnSettlementDate As DataColumn
            
            Private columnCouponRate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs. BeginInit and EndInit put off constraint
                ' and expression setup until all columns exist.
                Me.TableName = "aaDerCouponEventMngtCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values, so otherwise the new table keeps inheriting them from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name; for example, an "en-US" table in a "fr-FR" DataSet
                ' keeps "en-US".
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from serialized data; InitVars then
                ' points the cached fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' Returns the cached field, which is Nothing if InitVars found no column with
                    ' that name.
                    Return Me.columnqStockCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
