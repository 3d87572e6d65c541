' Holds one typed table of the DsProGenBo DataSet, keyed by fund code plus value date, with 34
' columns of decimal amounts, double-precision rates and prices, dates and two strings, none of
' which accepts DBNull. New rows come from NewRow, which NewRowFromBuilder turns into typed rows.
' They are filled through ItemArray in the column order that InitClass fixes, then added to Rows,
' where the key and null rules are checked. InitVars re-binds the cached column fields by name,
' and Clone depends on it. Base row events are re-raised as typed events. GetTypedTableSchema
' describes the table for XML serialization and adds the DataSet schema to a schema set.
Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class LorvoVexNavTwrrHstDataTable
        Inherits TypedTableBase(Of LorvoVexNavTwrrHstRow)
        
        ''' <summary>
        ''' Returns the column object cached in columnKeyInBy. That field is assigned only by
        ''' InitClass and InitVars, so it stays Nothing on an instance where neither has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until their changes are accepted, so this can
        ''' be larger than the number of live rows. Browsable(false) hides the property from
        ''' designer property grids.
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
        ''' The index is passed straight to Rows, so an index outside 0 to Count - 1 throws there.
        ''' The cast holds because NewRowFromBuilder creates every row of this table as the typed
        ''' row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexNavTwrrHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexNavTwrrHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the matching
        ''' base method. Handlers of the untyped DataTable events therefore run before handlers of
        ''' these.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexNavTwrrHstRowChanging As LorvoVexNavTwrrHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexNavTwrrHstRowChanged As LorvoVexNavTwrrHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexNavTwrrHstRowDeleting As LorvoVexNavTwrrHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexNavTwrrHstRowDeleted As LorvoVexNavTwrrHstRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
            ' The row must have been created by this table, for example with
            ' NewLorvoVexNavTwrrHstRow. A row that already belongs to a table is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexNavTwrrHstRow( _
                    ByVal qFundCode As String,  _
                    ByVal ValueDate As Date,  _
                    ByVal LastValueDate As Date,  _
                    ByVal NAV As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal AccMV As Decimal,  _
                    ByVal Capital As Decimal,  _
                    ByVal IncomeWDL As Decimal,  _
                    ByVal LVNAV As Decimal,  _
                    ByVal LVCapital As Decimal,  _
                    ByVal TWRR As Double,  _
                    ByVal NetTWRR As Double,  _
                    ByVal TWRRPrice As Double,  _
                    ByVal Expenses As Decimal,  _
                    ByVal ImpExp As Decimal,  _
                    ByVal EAV As Decimal,  _
                    ByVal EVG As Decimal,  _
                    ByVal EAVLst As Decimal,  _
                    ByVal EAVTWRRPrice As Double,  _
                    ByVal BAV As Decimal,  _
                    ByVal BVG As Decimal,  _
                    ByVal BAVLst As Decimal,  _
                    ByVal BAVTWRRPrice As Double,  _
                    ByVal CAV As Decimal,  _
                    ByVal CVG As Decimal,  _
                    ByVal CAVLst As Decimal,  _
                    ByVal CAVTWRRPrice As Double,  _
                    ByVal DAV As Decimal,  _
                    ByVal DVG As Decimal,  _
                    ByVal DAVLst As Decimal,  _
                    ByVal DAVTWRRPrice As Double,  _
                    ByVal NetTWRRPrice As Double,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As LorvoVexNavTwrrHstRow
            ' NewRow returns a detached typed row that holds default values and is not yet part of
            ' Rows.
            Dim rowLorvoVexNavTwrrHstRow As LorvoVexNavTwrrHstRow = CType(Me.NewRow,LorvoVexNavTwrrHstRow)
            ' Position in this array must match column position from InitClass: index 0 is
            ' qFundCode, 1 ValueDate, 3 NAV, 10 TWRR, and so on up to 33 KeyInBy. Moving a column
            ' in InitClass without moving its value here puts values into the wrong columns, or
            ' makes the type conversion fail.
            Dim columnValuesArray() As Object = New Object() {qFundCode, ValueDate, LastValueDate, NAV, Cost, AccMV, Capital, IncomeWDL, LVNAV, LVCapital, TWRR, NetTWRR, TWRRPrice, Expenses, ImpExp, EAV, EVG, EAVLst, EAVTWRRPrice, BAV, BVG, BAVLst, BAVTWRRPrice, CAV, CVG, CAVLst, CAVTWRRPrice, DAV, DVG, DAVLst, DAVTWRRPrice, NetTWRRPrice, KeyInDate, KeyInBy}
            ' Setting ItemArray converts each value to its column type and applies the MaxLength
            ' limits, so a fund code longer than 15 characters or a KeyInBy longer than 20 is
            ' rejected here, before the row is added.
            rowLorvoVexNavTwrrHstRow.ItemArray = columnValuesArray
            ' The add checks the key constraint. A second row with the same fund code and value
            ' date throws ConstraintException, and no row is returned to the caller.
            Me.Rows.Add(rowLorvoVexNavTwrrHstRow)
            Return rowLorvoVexNavTwrrHstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeValueDate(ByVal qFundCode As String, ByVal ValueDate As Date) As LorvoVexNavTwrrHstRow
            ' Find searches the primary key set by the constraint in InitClass, so the array must
            ' hold fund code first and value date second. It returns Nothing when no row matches.
            ' Dates compare with their time part, so a row stored at midnight is not found by the
            ' same day with a nonzero time.
            Return CType(Me.Rows.Find(New Object() {qFundCode, ValueDate}),LorvoVexNavTwrrHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. InitVars
            ' then points the clone's column fields at the clone's own columns by name, so its
            ' typed accessors do not stay unset.
            Dim cln As LorvoVexNavTwrrHstDataTable = CType(MyBase.Clone,LorvoVexNavTwrrHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a fresh table of the same kind, as in Clone,
            ' which is why the cast in Clone succeeds.
            Return New LorvoVexNavTwrrHstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name. A name missing from Columns yields Nothing rather than an
            ' exception, so these names must match the names given in InitClass exactly.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnLastValueDate = MyBase.Columns("LastValueDate")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnAccMV = MyBase.Columns("AccMV")
            Me.columnCapital = MyBase.Columns("Capital")
            Me.columnIncomeWDL = MyBase.Columns("IncomeWDL")
            Me.columnLVNAV = MyBase.Columns("LVNAV")
            Me.columnLVCapital = MyBase.Columns("LVCapital")
            Me.columnTWRR = MyBase.Columns("TWRR")
            Me.columnNetTWRR = MyBase.Columns("NetTWRR")
            Me.columnTWRRPrice = MyBase.Columns("TWRRPrice")
            Me.columnExpenses = MyBase.Columns("Expenses")
            Me.columnImpExp = MyBase.Columns("ImpExp")
            Me.columnEAV = MyBase.Columns("EAV")
            Me.columnEVG = MyBase.Columns("EVG")
            Me.columnEAVLst = MyBase.Columns("EAVLst")
            Me.columnEAVTWRRPrice = MyBase.Columns("EAVTWRRPrice")
            Me.columnBAV = MyBase.Columns("BAV")
            Me.columnBVG = MyBase.Columns("BVG")
            Me.columnBAVLst = MyBase.Columns("BAVLst")
            Me.columnBAVTWRRPrice = MyBase.Columns("BAVTWRRPrice")
            Me.columnCAV = MyBase.Columns("CAV")
            Me.columnCVG = MyBase.Columns("CVG")
            Me.columnCAVLst = MyBase.Columns("CAVLst")
            Me.columnCAVTWRRPrice = MyBase.Columns("CAVTWRRPrice")
            Me.columnDAV = MyBase.Columns("DAV")
            Me.columnDVG = MyBase.Columns("DVG")
            Me.columnDAVLst = MyBase.Columns("DAVLst")
            Me.columnDAVTWRRPrice = MyBase.Columns("DAVTWRRPrice")
            Me.columnNetTWRRPrice = MyBase.Columns("NetTWRRPrice")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes their positions in ItemArray and in
            ' AddLorvoVexNavTwrrHstRow.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnLastValueDate = New DataColumn("LastValueDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValueDate)
            ' Money and amount columns are Decimal, while TWRR, NetTWRR and the price columns are
            ' Double. Arithmetic that mixes the two needs an explicit conversion.
            Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnCost = New DataColumn("Cost", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnAccMV = New DataColumn("AccMV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAccMV)
            Me.columnCapital = New DataColumn("Capital", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCapital)
            Me.columnIncomeWDL = New DataColumn("IncomeWDL", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeWDL)
            Me.columnLVNAV = New DataColumn("LVNAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLVNAV)
            Me.columnLVCapital = New DataColumn("LVCapital", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLVCapital)
            Me.columnTWRR = New DataColumn("TWRR", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRR)
            Me.columnNetTWRR = New DataColumn("NetTWRR", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTWRR)
            Me.columnTWRRPrice = New DataColumn("TWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRRPrice)
            Me.columnExpenses = New DataColumn("Expenses", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenses)
            Me.columnImpExp = New DataColumn("ImpExp", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnImpExp)
            Me.columnEAV = New DataColumn("EAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEAV)
            Me.columnEVG = New DataColumn("EVG", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEVG)
            Me.columnEAVLst = New DataColumn("EAVLst", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEAVLst)
            Me.columnEAVTWRRPrice = New DataColumn("EAVTWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEAVTWRRPrice)
            Me.columnBAV = New DataColumn("BAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBAV)
            Me.columnBVG = New DataColumn("BVG", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBVG)
            Me.columnBAVLst = New DataColumn("BAVLst", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBAVLst)
            Me.columnBAVTWRRPrice = New DataColumn("BAVTWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBAVTWRRPrice)
            Me.columnCAV = New DataColumn("CAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCAV)
            Me.columnCVG = New DataColumn("CVG", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCVG)
            Me.columnCAVLst = New DataColumn("CAVLst", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCAVLst)
            Me.columnCAVTWRRPrice = New DataColumn("CAVTWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCAVTWRRPrice)
            Me.columnDAV = New DataColumn("DAV", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDAV)
            Me.columnDVG = New DataColumn("DVG", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDVG)
            Me.columnDAVLst = New DataColumn("DAVLst", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDAVLst)
            Me.columnDAVTWRRPrice = New DataColumn("DAVTWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDAVTWRRPrice)
            Me.columnNetTWRRPrice = New DataColumn("NetTWRRPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTWRRPrice)
            ' KeyInDate and KeyInBy take the last two positions, 32 and 33, matching the last two
            ' parameters of AddLorvoVexNavTwrrHstRow.
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final argument true makes this constraint the table's primary key, which
            ' FindByqFundCodeValueDate relies on. Rows may share a fund code or share a value
            ' date, but not both.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnValueDate}, true))
            Me.columnqFundCode.AllowDBNull = false
            ' Fund codes are limited to 15 characters. A longer string is refused when it is set
            ' on a row.
            Me.columnqFundCode.MaxLength = 15
            Me.columnValueDate.AllowDBNull = false
            ' Every column rejects DBNull. A row made with NewLorvoVexNavTwrrHstRow must have all 34
            ' values set before it is added, or the add fails with NoNullAllowedException.
            Me.columnLastValueDate.AllowDBNull = false
            Me.columnNAV.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnAccMV.AllowDBNull = false
            Me.columnCapital.AllowDBNull = false
            Me.columnIncomeWDL.AllowDBNull = false
            Me.columnLVNAV.AllowDBNull = false
            Me.columnLVCapital.AllowDBNull = false
            Me.columnTWRR.AllowDBNull = false
            Me.columnNetTWRR.AllowDBNull = false
            Me.columnTWRRPrice.AllowDBNull = false
            Me.columnExpenses.AllowDBNull = false
            Me.columnImpExp.AllowDBNull = false
            Me.columnEAV.AllowDBNull = false
            Me.columnEVG.AllowDBNull = false
            Me.columnEAVLst.AllowDBNull = false
            Me.columnEAVTWRRPrice.AllowDBNull = false
            Me.columnBAV.AllowDBNull = false
            Me.columnBVG.AllowDBNull = false
            Me.columnBAVLst.AllowDBNull = false
            Me.columnBAVTWRRPrice.AllowDBNull = false
            Me.columnCAV.AllowDBNull = false
            Me.columnCVG.AllowDBNull = false
            Me.columnCAVLst.AllowDBNull = false
            Me.columnCAVTWRRPrice.AllowDBNull = false
            Me.columnDAV.AllowDBNull = false
            Me.columnDVG.AllowDBNull = false
            Me.columnDAVLst.AllowDBNull = false
            Me.columnDAVTWRRPrice.AllowDBNull = false
            Me.columnNetTWRRPrice.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy is limited to 20 characters, checked in the same way as the fund code.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexNavTwrrHstRow() As LorvoVexNavTwrrHstRow
            ' The row stays detached, outside Rows and Count, until it is passed to
            ' AddLorvoVexNavTwrrHstRow. A row that is never added is simply discarded.
            Return CType(Me.NewRow,LorvoVexNavTwrrHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow return the typed row. Without it, the casts in
            ' NewLorvoVexNavTwrrHstRow and AddLorvoVexNavTwrrHstRow would fail.
            Return New LorvoVexNavTwrrHstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it builds arrays of rows, so row arrays it
            ' creates for this table hold the typed row.
            Return GetType(LorvoVexNavTwrrHstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first. The typed event then
            ' carries the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent LorvoVexNavTwrrHstRowChanged(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is applied, with the action the base class reports, such as
            ' Add or Change.
            MyBase.OnRowChanging(e)
            RaiseEvent LorvoVexNavTwrrHstRowChanging(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' When this event fires the row is already in the Deleted state, so handlers that read
            ' its current values get DeletedRowInaccessibleException. Only original values stay
            ' readable.
            MyBase.OnRowDeleted(e)
            RaiseEvent LorvoVexNavTwrrHstRowDeleted(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised while the row still holds its values, before it is marked Deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent LorvoVexNavTwrrHstRowDeleting(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
            ' Remove deletes the row and accepts that change at once, so no Deleted row remains
            ' for a later update to pick up. Use the row's Delete method when the deletion must
            ' reach a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that the XmlSchemaProvider mechanism uses for this table: a
            ' sequence of two wildcards plus two fixed attributes.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' This instance is used only to read the DataSet's Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard admits zero or more elements from the namespace set on it. Lax
            ' processing validates them only when a matching schema is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace.
            ' MaxOccurs keeps its default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values let a reader identify the DataSet namespace and the table type name
            ' from the schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexNavTwrrHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole DataSet is added to xs further down unless an equal schema
            ' is already there.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace are they compared
            ' against dsSchema, to avoid adding it a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so one stream is reused across the
                        ' loop. s1 keeps the serialized dsSchema throughout.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step while their bytes match,
                            ' stopping at the first difference or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the stored schema is taken as the
                            ' same one and the type is returned without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the Try, including
                    ' the early return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate passed the
            ' comparison. Adding it here makes the DataSet schema available for the type's
            ' references.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
        Inherits TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
        
    End Class
    
End Class
End Namespace
