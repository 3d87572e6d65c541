' Defines two strongly typed ADO.NET tables nested in a typed DataSet. One holds
' underlying-instrument rows keyed by the pair qStockCode and qUnderlyingCode, with thirty
' columns, none of which accepts DBNull. The other holds coupon-period columns. Columns are
' created and constrained in InitClass, and InitVars caches them into fields by name after cloning
' or deserialization, so the typed members reach the table's own DataColumn objects. Rows come
' from NewRow, which goes through NewRowFromBuilder, so each row is the typed row class. The Add
' overload fills ItemArray in column order and then attaches the row. Base row notifications are
' re-raised as typed events only when a handler is attached, and GetTypedTableSchema gives XML
' serialization a schema type while registering the dataset schema at most once per identical
' copy.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDerUnderlyingCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDerUnderlyingCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handling has run, with the row already cast
            ''' to aaDerUnderlyingCalsavoRow and the DataRowAction of the change, so handlers see
            ''' the committed values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowChanged As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row's state changes, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleting As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted. The row is by then in the Deleted state, so reading its
            ''' current version throws DeletedRowInaccessibleException; handlers must read the
            ''' Original version instead.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDerUnderlyingCalsavoRowDeleted As aaDerUnderlyingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a typed row the caller has already filled. Unlike the other overload, it
            ''' sets no values itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                ' The row should come from NewaaDerUnderlyingCalsavoRow on this table. A row that
                ' already belongs to a table cannot be added, and the key and null rules apply as
                ' in the other overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Parameters are assigned by position, not by name, so their order must match the
            ''' order in which InitClass adds the columns. Adding, removing or reordering a column
            ''' needs the same change here and in columnValuesArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow yields an aaDerUnderlyingCalsavoRow because NewRowFromBuilder is overridden.
                ' The row stays detached until Rows.Add.
                Dim rowaaDerUnderlyingCalsavoRow As aaDerUnderlyingCalsavoRow = CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
                ' Index positions mirror InitClass: qStockCode is index 0, SpotPrice index 5,
                ' KeyInDate index 28 and KOStepDownPerc index 29, thirty entries in all. Passing
                ' Nothing for any string argument leaves that column empty, and the row then
                ' breaks the non-null rules when it is added.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qUnderlyingCode, UnderlyingName, UnderlyingOthCode, UnderlyingCurrency, SpotPrice, iContractMultiple, iContractRndOption, iContractRndDecimal, GearingRatio, CallableFlag, KOSettLag, KORebatePerc, KOObservation, KIObservation, FixedStrikePrice, FixedCallStrikePrice, FixedKOPrice, FixedKIPrice, FStrikePricePerc, FStrikePrice, FCallStrikePricePerc, FCallStrikePrice, FKOPricePerc, FKOPrice, FKIPricePerc, FKIPrice, KeyInBy, KeyInDate, KOStepDownPerc}
                ' Sets all columns in one assignment. The array length must equal the column
                ' count, and each value is converted to its column's type here, so a type mismatch
                ' fails before the row is attached.
                rowaaDerUnderlyingCalsavoRow.ItemArray = columnValuesArray
                ' Rows.Add checks the primary key and the non-null rules and raises the change
                ' events with the Add action. A second row with an existing (qStockCode,
                ' qUnderlyingCode) pair throws ConstraintException and is not added.
                Me.Rows.Add(rowaaDerUnderlyingCalsavoRow)
                ' The returned row is attached, with RowState Added until AcceptChanges is called.
                Return rowaaDerUnderlyingCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCodeqUnderlyingCode(ByVal qStockCode As String, ByVal qUnderlyingCode As String) As aaDerUnderlyingCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qStockCode, qUnderlyingCode}),aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, meaning columns and constraints but no rows,
                ' and obtains the new instance through CreateInstance, which is why this cast
                ' succeeds.
                Dim cln As aaDerUnderlyingCalsavoDataTable = CType(MyBase.Clone,aaDerUnderlyingCalsavoDataTable)
                ' Rebinds the column fields of the clone to the clone's own columns by name, so
                ' its typed column accessors do not point at columns belonging to this table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here makes Clone and Copy produce an
                ' aaDerUnderlyingCalsavoDataTable, which the CType in Clone depends on.
                Return New aaDerUnderlyingCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name. A name with no matching column yields Nothing, leaving
                ' that field Nothing, so a column rename in InitClass must be repeated here.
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
                ' Columns are added in the same order AddaaDerUnderlyingCalsavoRow expects in
                ' ItemArray. MappingType.Element makes each column serialize as a child element in
                ' XML.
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
                ' SpotPrice is Double; values arriving as strings are converted on assignment and
                ' throw if they cannot be parsed.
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
                ' The four Fixed columns are Boolean and sit at indexes 15 to 18, directly before
                ' the eight price and percentage Doubles they precede in the Add parameter list.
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
                ' KeyInDate is a Date column, so it stores a full date and time value, not text.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKOStepDownPerc = New Global.System.Data.DataColumn("KOStepDownPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOStepDownPerc)
                ' Passing true makes this unique constraint the table's primary key, which Find
                ' relies on. Uniqueness applies to the pair: ("A","X") and ("A","Y") can coexist,
                ' but a second ("A","X") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode, Me.columnqUnderlyingCode}, true))
                ' Primary-key columns are already non-null; the explicit setting keeps them so
                ' even if the key changes.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength is checked on assignment, so a 51-character stock code is rejected
                ' with an exception. It limits characters, not bytes.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqUnderlyingCode.AllowDBNull = false
                Me.columnqUnderlyingCode.MaxLength = 50
                Me.columnUnderlyingName.AllowDBNull = false
                Me.columnUnderlyingName.MaxLength = 200
                Me.columnUnderlyingOthCode.AllowDBNull = false
                Me.columnUnderlyingOthCode.MaxLength = 50
                Me.columnUnderlyingCurrency.AllowDBNull = false
                ' UnderlyingCurrency is limited to three characters, e.g. a three-letter currency
                ' code; a longer string is rejected on assignment.
                Me.columnUnderlyingCurrency.MaxLength = 3
                ' Every remaining column also disallows DBNull and has no default value. A row
                ' from NewaaDerUnderlyingCalsavoRow therefore needs every one of the thirty values
                ' set before it is added.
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
                ' The returned row is detached and has no values. Set every column before passing
                ' it to AddaaDerUnderlyingCalsavoRow, since none allows DBNull.
                Return CType(Me.NewRow,aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row created by NewRow is an aaDerUnderlyingCalsavoRow because of this, and the
                ' casts in NewaaDerUnderlyingCalsavoRow and the event raisers rely on it.
                Return New aaDerUnderlyingCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Lets the base table build arrays of the typed row class, so row arrays such as those
            ''' returned by Select can be cast to aaDerUnderlyingCalsavoRow().
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDerUnderlyingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so base RowChanged subscribers are notified before the
                ' typed event.
                MyBase.OnRowChanged(e)
                ' Tests the event's backing delegate, so no event-args object is built when nobody
                ' has subscribed.
                If (Not (Me.aaDerUnderlyingCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast cannot fail for rows of this table because NewRowFromBuilder always
                    ' creates the typed class.
                    RaiseEvent aaDerUnderlyingCalsavoRowChanged(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern for the Changing notification, which fires before a
                ' proposed value or add is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowChanging(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base raises RowDeleted first. The typed event follows with the same row,
                ' which is already marked Deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleted(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the row is marked Deleted. The base RowDeleting subscribers are
                ' notified ahead of the typed handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDerUnderlyingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDerUnderlyingCalsavoRowDeleting(Me, New aaDerUnderlyingCalsavoRowChangeEvent(CType(e.Row,aaDerUnderlyingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDerUnderlyingCalsavoRow(ByVal row As aaDerUnderlyingCalsavoRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so no
                ' pending deletion remains for a later database update. Calling row.Delete keeps
                ' one. A row not in this table makes Remove throw.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes the table's XML form to the serializer:
                ' inline schema elements, then a diffgram, plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsCALSAVODer supplies the namespace and serializable schema used in the
                ' checks below.
                Dim ds As dsCALSAVODer = New dsCALSAVODer()
                ' Allows zero or more elements from the XML Schema namespace, which carry an
                ' inline schema, and validates them laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one diffgram element (MaxOccurs keeps its default of 1), which
                ' holds the row data and row states.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to the dataset's namespace, so a reader can tell
                ' which dataset schema the table belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixes tableTypeName so the consumer knows which typed table class to
                ' materialize.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDerUnderlyingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole dataset schema, including this table, is what actually gets registered
                ' in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each is compared byte
                ' for byte against ours, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes our schema into s1 once; each candidate is then written into
                        ' s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so leftover bytes from the previous
                            ' schema do not affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are required before the byte loop runs. A schema
                            ' differing only in size is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema under that namespace matched byte for byte, or
                ' when none existed. A differing schema with the same namespace stays in xs
                ' alongside this one.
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
            ''' Column fields cached so the typed accessors, such as qStockCodeColumn, return the
            ''' table's DataColumn objects without looking them up by name.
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
                ' Sets TableName before InitClass, so the columns and constraints it adds belong
                ' to a table that already has its final name.
                MyBase.New
                Me.TableName = "aaDerCouponEventMngtCalsavo"
                ' InitClass runs between BeginInit and EndInit, so the table's setup is completed
                ' together at EndInit rather than piece by piece.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's value. Otherwise this table keeps following whatever DataSet it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, e.g. "en-US" against "en-GB" differs and is
                ' copied, while two equal names are treated as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whether or not they differ from
                ' the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns, constraints and rows from the
                ' serialization stream. InitVars then binds the column fields to those restored
                ' columns, and without it the typed accessors would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached field, which stays Nothing until InitClass or InitVars
                    ' has bound it.
                    Return Me.columnqStockCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
