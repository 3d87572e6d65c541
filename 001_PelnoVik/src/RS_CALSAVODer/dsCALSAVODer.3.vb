' Defines two strongly typed tables nested in the dsCALSAVODer DataSet. One holds
' underlying-instrument rows, each identified by the pair of stock code and underlying code. The
' other holds coupon-period rows. Constructors build the columns through InitClass, inside a
' BeginInit/EndInit pair. InitVars rebinds the private column fields by name after cloning or
' deserialization, when the columns already exist but the fields are unset. DataTable row
' notifications are re-raised as events that carry the typed row. GetTypedTableSchema supplies the
' XML schema for serialization and adds the DataSet's schema to the caller's schema set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On


Namespace RS_CALSAVODer
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDerUnderlyingCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDerUnderlyingCalsavoRow)
            
            ''' <summary>
            ''' Raised by OnRowChanged after the base DataTable handlers have run. It is raised only
            ''' when at least one handler is attached, and it passes the typed row together with the
            ''' DataRowAction that caused the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowChanged As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting before the row enters the Deleted state, so handlers can
            ''' still read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleting As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted once the row has been marked Deleted. Reading current values
            ''' of such a row throws, so handlers need DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleted As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDerUnderlyingCalsavoRow(ByVal qStockCode As String, ByVal qUnderlyingCode As String, ByVal UnderlyingName As String, ByVal UnderlyingOthCode As String, ByVal UnderlyingCurrency As String, ByVal SpotPrice As Double, ByVal iContractMultiple As Integer, ByVal iContractRndOption As Integer, ByVal iContractRndDecimal As Integer, ByVal GearingRatio As Integer, ByVal CallableFlag As Integer, ByVal KOSettLag As Integer, ByVal KORebatePerc As Double, ByVal KOObservation As String, ByVal KIObservation As String, ByVal FixedStrikePrice As Boolean, ByVal FixedCallStrikePrice As Boolean, ByVal FixedKOPrice As Boolean, ByVal FixedKIPrice As Boolean, ByVal FStrikePricePerc As Double, ByVal FStrikePrice As Double, ByVal FCallStrikePricePerc As Double, ByVal FCallStrikePrice As Double, ByVal FKOPricePerc As Double, ByVal FKOPrice As Double, ByVal FKIPricePerc As Double, ByVal FKIPrice As Double, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal KOStepDownPerc As Double) As aaDerUnderlyingCalsavoRow
                Dim rowaaDerUnderlyingCalsavoRow As aaDerUnderlyingCalsavoRow = CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
                ' Each value is boxed into an Object array whose index i feeds column i. If a
                ' column is inserted or reordered in InitClass without changing this array, values
                ' shift into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, UnderlyingName, UnderlyingOthCode, UnderlyingCurrency, SpotPrice, iContractMultiple, iContractRndOption, iContractRndDecimal, GearingRatio, CallableFlag, KOSettLag, KORebatePerc, KOObservation, KIObservation, FixedStrikePrice, FixedCallStrikePrice, FixedKOPrice, FixedKIPrice, FStrikePricePerc, FStrikePrice, FCallStrikePricePerc, FCallStrikePrice, FKOPricePerc, FKOPrice, FKIPricePerc, FKIPrice, KeyInBy, KeyInDate, KOStepDownPerc}
                ' Assigning ItemArray converts each value to its column type and checks MaxLength.
                ' For example, a four-character UnderlyingCurrency is rejected because that column
                ' allows 3 characters.
                rowaaDerUnderlyingCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row applies the composite unique key and the non-null rules. A second
                ' row with stock "A" and underlying "X" throws a ConstraintException, while stock
                ' "A" with underlying "Y" is accepted.
                Me.Rows.Add(rowaaDerUnderlyingCalsavoRow)
                Return rowaaDerUnderlyingCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeqUnderlyingCode(ByVal qStockCode As String, ByVal qUnderlyingCode As String) As aaDerUnderlyingCalsavoRow
                ' The key array must list the stock code first and the underlying code second,
                ' matching the constraint's column order. Rows.Find returns Nothing when no row
                ' matches, and the table's CaseSensitive setting governs how strings compare.
                Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode}),aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDerUnderlyingCalsavoDataTable = CType(MyBase.Clone,aaDerUnderlyingCalsavoDataTable)
                ' The cloned instance's column fields do not point at its own columns. InitVars
                ' looks those columns up again by name, so the typed column accessors on the clone
                ' refer to the clone's columns and not to this table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by DataTable's copy and clone machinery so that copies keep this typed
                ' class, and so that NewRowFromBuilder and the typed events keep working on them.
                Return New aaDerUnderlyingCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression and MappingType.Element, so in XML every
                ' value is written as a child element rather than as an attribute.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqUnderlyingCode = New Global.System.Data.DataColumn("qUnderlyingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUnderlyingCode)
                Me.columnUnderlyingName = New Global.System.Data.DataColumn("UnderlyingName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingName)
                Me.columnUnderlyingOthCode = New Global.System.Data.DataColumn("UnderlyingOthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingOthCode)
                Me.columnUnderlyingCurrency = New Global.System.Data.DataColumn("UnderlyingCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnderlyingCurrency)
                ' Prices and percentages are stored as Double. Flags such as CallableFlag use
                ' Integer, and the Fixed price switches use Boolean.
                Me.columnSpotPrice = New Global.System.Data.DataColumn("SpotPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpotPrice)
                Me.columniContractMultiple = New Global.System.Data.DataColumn("iContractMultiple", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
                Me.columniContractRndOption = New Global.System.Data.DataColumn("iContractRndOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractRndOption)
                Me.columniContractRndDecimal = New Global.System.Data.DataColumn("iContractRndDecimal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractRndDecimal)
                Me.columnGearingRatio = New Global.System.Data.DataColumn("GearingRatio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGearingRatio)
                Me.columnCallableFlag = New Global.System.Data.DataColumn("CallableFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallableFlag)
                Me.columnKOSettLag = New Global.System.Data.DataColumn("KOSettLag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOSettLag)
                Me.columnKORebatePerc = New Global.System.Data.DataColumn("KORebatePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKORebatePerc)
                Me.columnKOObservation = New Global.System.Data.DataColumn("KOObservation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOObservation)
                Me.columnKIObservation = New Global.System.Data.DataColumn("KIObservation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKIObservation)
                Me.columnFixedStrikePrice = New Global.System.Data.DataColumn("FixedStrikePrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedStrikePrice)
                Me.columnFixedCallStrikePrice = New Global.System.Data.DataColumn("FixedCallStrikePrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedCallStrikePrice)
                Me.columnFixedKOPrice = New Global.System.Data.DataColumn("FixedKOPrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedKOPrice)
                Me.columnFixedKIPrice = New Global.System.Data.DataColumn("FixedKIPrice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedKIPrice)
                Me.columnFStrikePricePerc = New Global.System.Data.DataColumn("FStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFStrikePricePerc)
                Me.columnFStrikePrice = New Global.System.Data.DataColumn("FStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFStrikePrice)
                Me.columnFCallStrikePricePerc = New Global.System.Data.DataColumn("FCallStrikePricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCallStrikePricePerc)
                Me.columnFCallStrikePrice = New Global.System.Data.DataColumn("FCallStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCallStrikePrice)
                Me.columnFKOPricePerc = New Global.System.Data.DataColumn("FKOPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKOPricePerc)
                Me.columnFKOPrice = New Global.System.Data.DataColumn("FKOPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKOPrice)
                Me.columnFKIPricePerc = New Global.System.Data.DataColumn("FKIPricePerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKIPricePerc)
                Me.columnFKIPrice = New Global.System.Data.DataColumn("FKIPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFKIPrice)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' KeyInDate is a plain Date column. Its DateTimeMode is left at the DataColumn
                ' default.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKOStepDownPerc = New Global.System.Data.DataColumn("KOStepDownPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOStepDownPerc)
                ' The final True argument makes this unique constraint the table's primary key.
                ' That is what FindByqStockCodeqUnderlyingCode depends on, and it makes the pair
                ' of columns, rather than either column alone, unique.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode}, true))
                ' Every column is non-nullable. A row from NewaaDerUnderlyingCalsavoRow needs every
                ' field set before it is added, or Rows.Add throws a NoNullAllowedException.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength counts characters in the string value. Longer values are rejected when
                ' they are assigned, before the row is added.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqUnderlyingCode.AllowDBNull = false
                Me.columnqUnderlyingCode.MaxLength = 50
                Me.columnUnderlyingName.AllowDBNull = false
                ' UnderlyingName allows up to 200 characters, while the code columns allow 50.
                Me.columnUnderlyingName.MaxLength = 200
                Me.columnUnderlyingOthCode.AllowDBNull = false
                Me.columnUnderlyingOthCode.MaxLength = 50
                Me.columnUnderlyingCurrency.AllowDBNull = false
                ' UnderlyingCurrency is limited to 3 characters, so any value up to three
                ' characters is accepted and anything longer is rejected.
                Me.columnUnderlyingCurrency.MaxLength = 3
                Me.columnSpotPrice.AllowDBNull = false
                Me.columniContractMultiple.AllowDBNull = false
                Me.columniContractRndOption.AllowDBNull = false
                Me.columniContractRndDecimal.AllowDBNull = false
                Me.columnGearingRatio.AllowDBNull = false
                Me.columnCallableFlag.AllowDBNull = false
                Me.columnKOSettLag.AllowDBNull = false
                Me.columnKORebatePerc.AllowDBNull = false
                Me.columnKOObservation.AllowDBNull = false
                Me.columnKOObservation.MaxLength = 50
                Me.columnKIObservation.AllowDBNull = false
                Me.columnKIObservation.MaxLength = 50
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
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKOStepDownPerc.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDerUnderlyingCalsavoRow() As aaDerUnderlyingCalsavoRow
                ' NewRow returns a detached row that has this table's schema but is not in Rows.
                ' It joins the table only when it is passed to the row overload of
                ' AddaaDerUnderlyingCalsavoRow.
                Return CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is an aaDerUnderlyingCalsavoRow. This is what makes the
                ' casts in the add overload, NewaaDerUnderlyingCalsavoRow and the event handlers
                ' succeed.
                Return New aaDerUnderlyingCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds. This must match the type that
                ' NewRowFromBuilder creates.
                Return GetType(aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable.RowChanged subscribers are notified
                ' before subscribers to the typed event.
                MyBase.OnRowChanged(e)
                ' The backing delegate field is Nothing when no handler is attached. Checking it
                ' avoids building event arguments that nobody would receive.
                If (Not (Me.aaDerUnderlyingCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowChanged(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging handler propagates out of the change that
                ' triggered it, so the change is not applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowChanging(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row is marked Deleted. The row stays in Rows until
                ' AcceptChanges, unless it was newly added, in which case it is removed at once.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleted(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion, while the row's current values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleting(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which is where an inline schema can appear. Lax processing validates them only
                ' when a matching declaration is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' since MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and the table type name. A
                ' reader can use them to find the matching typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerUnderlyingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds a schema for this target namespace is the content
                ' compared, to avoid adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is written once to s1. Each candidate schema is
                        ' written to s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so that a
                            ' shorter schema is not compared against leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be identical, so the byte
                            ' loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                ' Each iteration advances both streams by one byte. The loop stops
                                ' either at the end of s1 or at the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the type is returned without adding
                                ' another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return and any exception thrown while writing the schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace, or only schemas whose content
                ' differs. In the second case, xs then holds more than one schema for the same
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
            
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDerCouponEventMngtCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDerCouponEventMngtCalsavoRow)
            
            ''' <summary>
            ''' The column fields are assigned by InitClass or InitVars and are exposed through
            ''' read-only properties such as qStockCodeColumn. They are Nothing until one of those
            ''' methods has run.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnPeriodNo As Global.System.Data.DataColumn
            
            Private columnStartDate As Global.System.Data.DataColumn
            
            Private columnEndDate As Global.System.Data.DataColumn
            
            Private columnSettlementDate As Global.System.Data.DataColumn
            
            Private columnCouponRate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name identifies the table in the DataSet and in XML, and it is what the
                ' copy constructor takes over from the source table.
                Me.TableName = "aaDerCouponEventMngtCalsavo"
                ' BeginInit defers constraint and column initialization work until EndInit, so the
                ' columns and constraints added in InitClass are applied together.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their culture names, so two CultureInfo objects with
                ' the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet's settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field set by InitClass or InitVars, so callers get Nothing if
                    ' the table was built without either of them.
                    Return Me.columnqStockCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
