' Defines the typed cash-flow table inside the DsProDevBo dataset: seventeen typed columns, a
' composite primary key on qMasterID plus CashFlowNo, typed row add, find and remove, typed change
' events, and an XML schema description of the table. InitClass creates the columns and
' constraints and stores each column in a private field. InitVars later rebinds those fields by
' column name, as Clone does for each copy. The public column accessors and the row helpers read
' those fields, so the fields must point at this instance's own Columns collection before they are
' used. Every row-change notification from the base DataTable is relayed as a typed event carrying
' a BoAAAIRSCashFlowTrnRow.
Imports System.ComponentModel
Imports System.Xml

Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits DataSet
        
        Partial Public Class BoAAAIRSCashFlowTrnDataTable
            Inherits TypedTableBase(Of BoAAAIRSCashFlowTrnRow)
            
            ''' <summary>
            ''' First half of the composite primary key built in InitClass. The column is a required
            ''' string of at most 100 characters, and the key pair it forms with CashFlowNo is what
            ''' FindByqMasterIDCashFlowNo searches.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            ''' <summary>
            ''' Each column field stays Nothing until InitClass or InitVars assigns it. The
            ''' accessors below return the field directly, without looking the column up by name.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            ''' <summary>
            ''' Integer column and second half of the primary key, so one qMasterID can own many
            ''' rows as long as their CashFlowNo values differ.
            ''' </summary>
            Private columnCashFlowNo As DataColumn
            
            ''' <summary>
            ''' Required string column limited to 15 characters by InitClass.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Required string column limited to 50 characters by InitClass.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' The two Date columns stored here and in the next field are both required, so neither
            ''' can be left as DBNull when a row is added.
            ''' </summary>
            Private columndtLCD As DataColumn
            
            Private columndtNCD As DataColumn
            
            ''' <summary>
            ''' Decimal column, as are mnCashFlow, ImpCashFlow and ValnCashFlow. The two rate
            ''' columns that follow are Double.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            Private columnfFixRate As DataColumn
            
            Private columnfFloatRate As DataColumn
            
            Private columnmnCashFlow As DataColumn
            
            Private columnImpCashFlow As DataColumn
            
            Private columnValnCashFlow As DataColumn
            
            ''' <summary>
            ''' Required Integer column. The table itself places no range limit on its value.
            ''' </summary>
            Private columniActiveFlag As DataColumn
            
            Private columndtGenerateOn As DataColumn
            
            Private columndtLastModified As DataColumn
            
            ''' <summary>
            ''' Required string column limited to 15 characters, the same limit as qFundCode.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    ' After Clone has run InitVars, this returns the clone's own column, not a
                    ' column of the source table.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CashFlowNoColumn() As DataColumn
                Get
                    Return Me.columnCashFlowNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fFixRateColumn() As DataColumn
                Get
                    Return Me.columnfFixRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fFloatRateColumn() As DataColumn
                Get
                    Return Me.columnfFloatRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property mnCashFlowColumn() As DataColumn
                Get
                    Return Me.columnmnCashFlow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ImpCashFlowColumn() As DataColumn
                Get
                    Return Me.columnImpCashFlow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValnCashFlowColumn() As DataColumn
                Get
                    Return Me.columnValnCashFlow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iActiveFlagColumn() As DataColumn
                Get
                    Return Me.columniActiveFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property dtGenerateOnColumn() As DataColumn
                Get
                    Return Me.columndtGenerateOn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property dtLastModifiedColumn() As DataColumn
                Get
                    Return Me.columndtLastModified
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that remain until
                    ' AcceptChanges. It can therefore be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAIRSCashFlowTrnRow
                Get
                    ' Rows are looked up by position, and an index outside 0 to Count minus 1
                    ' throws. The cast always succeeds because NewRowFromBuilder makes every row
                    ' of this table a BoAAAIRSCashFlowTrnRow.
                    Return CType(Me.Rows(index),BoAAAIRSCashFlowTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events fire only through the On-overrides below, after the matching base
            ''' event, and only when at least one handler is attached.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAIRSCashFlowTrnRowChanging As BoAAAIRSCashFlowTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAIRSCashFlowTrnRowChanged As BoAAAIRSCashFlowTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAIRSCashFlowTrnRowDeleting As BoAAAIRSCashFlowTrnRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event BoAAAIRSCashFlowTrnRowDeleted As BoAAAIRSCashFlowTrnRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddBoAAAIRSCashFlowTrnRow(ByVal row As BoAAAIRSCashFlowTrnRow)
                ' The row should come from NewBoAAAIRSCashFlowTrnRow on this table, because
                ' Rows.Add rejects a row that belongs to another table. Adding also enforces the
                ' constraints: a required column still DBNull, or an existing qMasterID and
                ' CashFlowNo pair, makes the add throw.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddBoAAAIRSCashFlowTrnRow( _
                        ByVal qMasterID As String,  _
                        ByVal qEventTrxID As String,  _
                        ByVal CashFlowNo As Integer,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal dtLCD As Date,  _
                        ByVal dtNCD As Date,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal fFixRate As Double,  _
                        ByVal fFloatRate As Double,  _
                        ByVal mnCashFlow As Decimal,  _
                        ByVal ImpCashFlow As Decimal,  _
                        ByVal ValnCashFlow As Decimal,  _
                        ByVal iActiveFlag As Integer,  _
                        ByVal dtGenerateOn As Date,  _
                        ByVal dtLastModified As Date,  _
                        ByVal KeyInBy As String) As BoAAAIRSCashFlowTrnRow
                ' NewRow goes through NewRowFromBuilder, so the detached row is already of the
                ' typed row class.
                Dim rowBoAAAIRSCashFlowTrnRow As BoAAAIRSCashFlowTrnRow = CType(Me.NewRow,BoAAAIRSCashFlowTrnRow)
                ' The array order must match the column order set up in InitClass, because
                ' ItemArray assigns values by position. Swapping two arguments here would store
                ' each value in the wrong column or fail its type conversion.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qEventTrxID, CashFlowNo, qFundCode, qStockCode, dtLCD, dtNCD, UnitFaceValue, fFixRate, fFloatRate, mnCashFlow, ImpCashFlow, ValnCashFlow, iActiveFlag, dtGenerateOn, dtLastModified, KeyInBy}
                ' Values are checked as they are assigned, so a string longer than its column's
                ' MaxLength, for example a qFundCode of 16 characters, is rejected here before the
                ' row joins the table.
                rowBoAAAIRSCashFlowTrnRow.ItemArray = columnValuesArray
                ' The unique key is checked on add. Calling this twice with qMasterID "M1" and
                ' CashFlowNo 3 keeps the first row, and the second call throws a
                ' ConstraintException.
                Me.Rows.Add(rowBoAAAIRSCashFlowTrnRow)
                Return rowBoAAAIRSCashFlowTrnRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqMasterIDCashFlowNo(ByVal qMasterID As String, ByVal CashFlowNo As Integer) As BoAAAIRSCashFlowTrnRow
                ' Rows.Find needs the primary key set by Constraint1, and the key values must be
                ' given in key order: qMasterID first, then CashFlowNo. When no row matches, the
                ' result is Nothing, for example for ("M1", 4) when only CashFlowNo 1 to 3 exist.
                Return CType(Me.Rows.Find(New Object() {qMasterID, CashFlowNo}),BoAAAIRSCashFlowTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema through CreateInstance, so the result can be
                ' cast back to this typed table.
                Dim cln As BoAAAIRSCashFlowTrnDataTable = CType(MyBase.Clone,BoAAAIRSCashFlowTrnDataTable)
                ' Rebinding by name makes the clone's column fields and accessors refer to the
                ' clone's own DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a new empty instance, for example in
                ' Clone and Copy, so those copies keep the typed class and its helpers.
                Return New BoAAAIRSCashFlowTrnDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The column indexer returns Nothing for a name that is not present, so a renamed
                ' or removed column leaves its field Nothing instead of throwing here. The failure
                ' appears later, wherever that accessor is used.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnCashFlowNo = MyBase.Columns("CashFlowNo")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columndtLCD = MyBase.Columns("dtLCD")
                Me.columndtNCD = MyBase.Columns("dtNCD")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnfFixRate = MyBase.Columns("fFixRate")
                Me.columnfFloatRate = MyBase.Columns("fFloatRate")
                Me.columnmnCashFlow = MyBase.Columns("mnCashFlow")
                Me.columnImpCashFlow = MyBase.Columns("ImpCashFlow")
                Me.columnValnCashFlow = MyBase.Columns("ValnCashFlow")
                Me.columniActiveFlag = MyBase.Columns("iActiveFlag")
                Me.columndtGenerateOn = MyBase.Columns("dtGenerateOn")
                Me.columndtLastModified = MyBase.Columns("dtLastModified")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets each column's ordinal. The array
                ' built in the second AddBoAAAIRSCashFlowTrnRow overload depends on that order.
                ' MappingType.Element writes each column as a child element in XML.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnCashFlowNo = New DataColumn("CashFlowNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlowNo)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columndtLCD = New DataColumn("dtLCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLCD)
                Me.columndtNCD = New DataColumn("dtNCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtNCD)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnfFixRate = New DataColumn("fFixRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfFixRate)
                Me.columnfFloatRate = New DataColumn("fFloatRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfFloatRate)
                Me.columnmnCashFlow = New DataColumn("mnCashFlow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnCashFlow)
                Me.columnImpCashFlow = New DataColumn("ImpCashFlow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImpCashFlow)
                Me.columnValnCashFlow = New DataColumn("ValnCashFlow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValnCashFlow)
                Me.columniActiveFlag = New DataColumn("iActiveFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniActiveFlag)
                Me.columndtGenerateOn = New DataColumn("dtGenerateOn", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtGenerateOn)
                Me.columndtLastModified = New DataColumn("dtLastModified", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLastModified)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The constraint is created after both key columns exist. Passing true makes the
                ' pair the table's PrimaryKey, which Rows.Find depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterID, Me.columnCashFlowNo}, true))
                ' Every column is marked required below, and none has a default value. A row must
                ' therefore have all seventeen values set before it can be added.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to the string columns. For example, qEventTrxID accepts
                ' at most 19 characters.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnCashFlowNo.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columndtLCD.AllowDBNull = false
                Me.columndtNCD.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnfFixRate.AllowDBNull = false
                Me.columnfFloatRate.AllowDBNull = false
                Me.columnmnCashFlow.AllowDBNull = false
                Me.columnImpCashFlow.AllowDBNull = false
                Me.columnValnCashFlow.AllowDBNull = false
                Me.columniActiveFlag.AllowDBNull = false
                Me.columndtGenerateOn.AllowDBNull = false
                Me.columndtLastModified.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 15
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewBoAAAIRSCashFlowTrnRow() As BoAAAIRSCashFlowTrnRow
                ' Returns a detached row that is not yet in Rows. Fill every required column, then
                ' pass the row to AddBoAAAIRSCashFlowTrnRow; otherwise the add fails with a
                ' null-value error.
                Return CType(Me.NewRow,BoAAAIRSCashFlowTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this factory, which is what makes every row of this table
                ' a typed row.
                Return New BoAAAIRSCashFlowTrnRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it builds arrays of rows.
                Return GetType(BoAAAIRSCashFlowTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed subscribers. The Nothing check skips building event arguments when
                ' no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAIRSCashFlowTrnRowChangedEvent) Is Nothing) Then
                    ' e.Action reports what happened to the row, such as Add, Change, Delete or
                    ' Commit, so one handler can tell the cases apart.
                    RaiseEvent BoAAAIRSCashFlowTrnRowChanged(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This fires before the change is applied. An exception thrown by a typed handler
                ' goes back to the code that was changing the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAIRSCashFlowTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAIRSCashFlowTrnRowChanging(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row is already marked Deleted when this fires. Reading its current values in
                ' a handler throws, so handlers should read the Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAIRSCashFlowTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAIRSCashFlowTrnRowDeleted(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This fires before the delete is applied, while the row's current values can
                ' still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAIRSCashFlowTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAIRSCashFlowTrnRowDeleting(Me, New BoAAAIRSCashFlowTrnRowChangeEvent(CType(e.Row,BoAAAIRSCashFlowTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveBoAAAIRSCashFlowTrnRow(ByVal row As BoAAAIRSCashFlowTrnRow)
                ' Rows.Remove deletes the row and accepts the change at once, so the row is
                ' detached and no pending delete remains for later saving. Use the row's Delete
                ' method when the deletion must be kept as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Builds the schema type used when this table is serialized on its own. The type
                ' holds an inline schema followed by diffgram data, plus fixed attributes that
                ' name the dataset namespace and the table class, so a reader can rebuild the
                ' typed table.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema. Its data is never used.
                Dim ds As DsProDevBo = New DsProDevBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema element may appear zero or more times, with no upper limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, because MaxOccurs stays at its default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace value comes from the dataset instance, so serialized data
                ' must carry the same namespace to match.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAIRSCashFlowTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to the set only when no byte-identical schema is
                ' already registered under its target namespace. This keeps repeated calls from
                ' adding the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 and compared against each
                        ' registered schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' The second buffer is emptied before each candidate is written, so
                            ' leftover bytes from the previous schema cannot affect the
                            ' comparison.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Lengths are compared first as a cheap filter. Only schemas whose
                            ' serialized length matches are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes match. The loop
                                ' ends when s1 is fully read or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The type is
                                ' returned without adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit, including the early
                        ' Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or no registered schema matched, so the
                ' dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
