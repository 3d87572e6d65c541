' Defines part of a typed table nested in the DsProGenBo dataset. Each row holds one record for a
' qFundCode and ValueDate pair, made of 34 non-null columns of dates, strings, Decimal amounts and
' Double rates. InitClass builds the columns, the two-column key and the length limits, and
' InitVars rebinds the column fields by name when a table is cloned. The Add, Find and Remove
' methods wrap the base Rows collection with typed rows. Row change and delete notifications pass
' through the base handlers and are then raised again as typed events. GetTypedTableSchema
' supplies the XML schema for serializing the table, and adds the dataset schema to a schema set
' only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' Exposes the KeyInBy column object held in the field that InitClass or InitVars fills
            ''' in. Its values may not be null and are limited to 20 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows. That includes rows marked Deleted but not yet accepted,
            ''' so it can be larger than the number of live rows. It is hidden from property
            ''' browsers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows. An index below 0, or at or past
            ''' Count, throws. A row marked Deleted is still returned at its position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexNavTwrrHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexNavTwrrHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is applied, after the base
            ''' DataTable handlers have run. The argument carries the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanging As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after a change is applied, for example with action Add once
            ''' AddLorvoVexNavTwrrHstRow has appended a row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowChanged As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, including when
            ''' RemoveLorvoVexNavTwrrHstRow takes it out of the table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleting As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row has been deleted, so handlers see it in its
            ''' deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexNavTwrrHstRowDeleted As LorvoVexNavTwrrHstRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller built. If its qFundCode and ValueDate pair is already
            ''' present, the unique key throws and the row stays detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                ' The row must come from this table's NewLorvoVexNavTwrrHstRow and be fully
                ' populated. A row that belongs to another table, or one already added, is
                ' rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call, and returns the added row. The
            ''' arguments map by position onto the columns. Because every column rejects null,
            ''' passing Nothing for qFundCode or KeyInBy throws no later than the Rows.Add step, and
            ''' then nothing is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds. The
                ' row stays detached until the Rows.Add below.
                Dim rowLorvoVexNavTwrrHstRow As LorvoVexNavTwrrHstRow = CType(Me.NewRow,LorvoVexNavTwrrHstRow)
                ' Values are boxed in parameter order. A string longer than its column's MaxLength
                ' (15 for qFundCode, 20 for KeyInBy) is rejected with an exception, and the row
                ' never reaches the table.
                Dim columnValuesArray() As Object = New Object() {qFundCode, ValueDate, LastValueDate, NAV, Cost, AccMV, Capital, IncomeWDL, LVNAV, LVCapital, TWRR, NetTWRR, TWRRPrice, Expenses, ImpExp, EAV, EVG, EAVLst, EAVTWRRPrice, BAV, BVG, BAVLst, BAVTWRRPrice, CAV, CVG, CAVLst, CAVTWRRPrice, DAV, DVG, DAVLst, DAVTWRRPrice, NetTWRRPrice, KeyInDate, KeyInBy}
                rowLorvoVexNavTwrrHstRow.ItemArray = columnValuesArray
                ' Adding raises the Changing and Changed events with action Add and checks the
                ' unique key. A second row for the same fund code on the same ValueDate throws a
                ' ConstraintException and leaves the table unchanged.
                Me.Rows.Add(rowLorvoVexNavTwrrHstRow)
                Return rowLorvoVexNavTwrrHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key, qFundCode then ValueDate, and returns
            ''' Nothing when no row matches. Dates must be exactly equal, time part included, so a
            ''' ValueDate stored with a time other than midnight is not found by a date-only
            ''' argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeValueDate(ByVal qFundCode As String, ByVal ValueDate As Date) As LorvoVexNavTwrrHstRow
                ' Rows.Find depends on the primary key that InitClass sets with the unique
                ' constraint. The key array must list its values in that constraint's column
                ' order.
                Return CType(Me.Rows.Find(New Object() {qFundCode, ValueDate}),LorvoVexNavTwrrHstRow)
            End Function
            
            ''' <summary>
            ''' Returns a table with the same columns, constraints and limits but no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance, so the cast to this
                ' type holds.
                Dim cln As LorvoVexNavTwrrHstDataTable = CType(MyBase.Clone,LorvoVexNavTwrrHstDataTable)
                ' Re-reads the column fields from the clone's own Columns, so the clone's typed
                ' column properties refer to the columns it actually holds and not to this
                ' table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs an empty table of this exact type, as
            ''' Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexNavTwrrHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by looking up its name in Columns. A name that is not
            ''' found leaves that field Nothing, so renaming a column in InitClass means renaming it
            ''' here as well. Call it only once the column set is in place, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Builds the table structure. Each column is created with MappingType.Element, so it
            ''' is written to XML as a child element of the row, and is added to Columns. The key
            ''' and the per-column limits are set after all columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that AddLorvoVexNavTwrrHstRow's value array and the
                ' XML schema rely on. Inserting or reordering a column means updating that array
                ' in step.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnLastValueDate = New Global.System.Data.DataColumn("LastValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValueDate)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnAccMV = New Global.System.Data.DataColumn("AccMV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccMV)
                Me.columnCapital = New Global.System.Data.DataColumn("Capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapital)
                Me.columnIncomeWDL = New Global.System.Data.DataColumn("IncomeWDL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncomeWDL)
                Me.columnLVNAV = New Global.System.Data.DataColumn("LVNAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLVNAV)
                Me.columnLVCapital = New Global.System.Data.DataColumn("LVCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLVCapital)
                ' TWRR and the other rate and price columns hold Double, a binary floating-point
                ' type that may not keep decimal fractions exactly. The amount columns hold
                ' Decimal.
                Me.columnTWRR = New Global.System.Data.DataColumn("TWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRR)
                Me.columnNetTWRR = New Global.System.Data.DataColumn("NetTWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetTWRR)
                Me.columnTWRRPrice = New Global.System.Data.DataColumn("TWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRRPrice)
                Me.columnExpenses = New Global.System.Data.DataColumn("Expenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpenses)
                Me.columnImpExp = New Global.System.Data.DataColumn("ImpExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImpExp)
                Me.columnEAV = New Global.System.Data.DataColumn("EAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAV)
                Me.columnEVG = New Global.System.Data.DataColumn("EVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEVG)
                Me.columnEAVLst = New Global.System.Data.DataColumn("EAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAVLst)
                Me.columnEAVTWRRPrice = New Global.System.Data.DataColumn("EAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEAVTWRRPrice)
                Me.columnBAV = New Global.System.Data.DataColumn("BAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAV)
                Me.columnBVG = New Global.System.Data.DataColumn("BVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBVG)
                Me.columnBAVLst = New Global.System.Data.DataColumn("BAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAVLst)
                Me.columnBAVTWRRPrice = New Global.System.Data.DataColumn("BAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBAVTWRRPrice)
                Me.columnCAV = New Global.System.Data.DataColumn("CAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAV)
                Me.columnCVG = New Global.System.Data.DataColumn("CVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCVG)
                Me.columnCAVLst = New Global.System.Data.DataColumn("CAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAVLst)
                Me.columnCAVTWRRPrice = New Global.System.Data.DataColumn("CAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAVTWRRPrice)
                Me.columnDAV = New Global.System.Data.DataColumn("DAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAV)
                Me.columnDVG = New Global.System.Data.DataColumn("DVG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDVG)
                Me.columnDAVLst = New Global.System.Data.DataColumn("DAVLst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAVLst)
                Me.columnDAVTWRRPrice = New Global.System.Data.DataColumn("DAVTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAVTWRRPrice)
                Me.columnNetTWRRPrice = New Global.System.Data.DataColumn("NetTWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetTWRRPrice)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the primary key, which
                ' FindByqFundCodeValueDate searches. A fund code may appear on many dates, and a
                ' date may appear for many codes, but each pair may appear only once.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnValueDate}, true))
                ' Every column rejects DBNull. A row can only be added once all 34 values are set,
                ' and the fields of a row made by NewLorvoVexNavTwrrHstRow must all be filled before
                ' it goes to AddLorvoVexNavTwrrHstRow.
                Me.columnqFundCode.AllowDBNull = false
                ' A qFundCode longer than 15 characters is rejected. For example, a 16-character
                ' code throws an ArgumentException when it is set.
                Me.columnqFundCode.MaxLength = 15
                Me.columnValueDate.AllowDBNull = false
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
                ' KeyInBy accepts up to 20 characters. A 21-character value is rejected in the
                ' same way as an over-long qFundCode.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns. It is not in Rows until it is
            ''' passed to AddLorvoVexNavTwrrHstRow, so discarding it leaves the table untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexNavTwrrHstRow() As LorvoVexNavTwrrHstRow
                Return CType(Me.NewRow,LorvoVexNavTwrrHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates is a LorvoVexNavTwrrHstRow. The CType calls in Item,
                ' NewLorvoVexNavTwrrHstRow and the row event handlers rely on this.
                Return New LorvoVexNavTwrrHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds. This must name the same class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexNavTwrrHstRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so untyped RowChanged subscribers are notified before
            ''' the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event declaration provides this hidden delegate field. Testing it skips
                ' building event arguments when no handler is attached.
                If (Not (Me.LorvoVexNavTwrrHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowChanged(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' An exception thrown by a typed Changing handler propagates to the code that made the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexNavTwrrHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowChanging(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already deleted when this runs, so reading its current values from a
            ''' handler can throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexNavTwrrHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowDeleted(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs while the row still holds its current values, so a handler that needs the data
            ''' being deleted must read it here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexNavTwrrHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexNavTwrrHstRowDeleting(Me, New LorvoVexNavTwrrHstRowChangeEvent(CType(e.Row,LorvoVexNavTwrrHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of Rows at once instead of only marking it Deleted, so no pending
            ''' delete is left behind. Both deleting events still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexNavTwrrHstRow(ByVal row As LorvoVexNavTwrrHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized. The type
            ''' is a sequence of schema content followed by a diffgram element, plus two fixed
            ''' attributes. The dataset's full schema is added to the given set only when the set
            ''' holds no byte-identical schema for the same target namespace. The method returns the
            ''' same type object either way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its full schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Allows any number of elements from the XML Schema namespace before the rows. Lax
                ' processing validates them only where a definition is known. Decimal.MaxValue
                ' stands for an unbounded maximum.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Then requires one element from the diffgram namespace, which carries the rows
                ' together with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixes the namespace attribute to the dataset's namespace, so a reader can tell
                ' which dataset the table belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Fixes the tableTypeName attribute to this table's class name, so a reader can
                ' rebuild the right table type.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexNavTwrrHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already has schemas for this target namespace, one of them may be an
                ' identical copy that must not be added again, so those schemas are checked first.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the dataset schema once, so it can be compared against each
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Empties s2 before each candidate is written. Otherwise bytes from
                            ' the previous candidate would remain and the lengths could not match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only serializations of equal length can be identical, so other
                            ' candidates are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time until a mismatch or the
                                ' end of s1. Equal lengths mean s2 cannot run out first. For
                                ' example, two 1,000-byte schemas that first differ at the 400th
                                ' byte stop with Position 400, short of 1,000.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched. The existing schema
                                ' is reused and nothing is added to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on either exit, whether by the early Return for
                        ' a match or by falling through to the Add.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for this namespace, or when none of its
                ' schemas is byte-identical to the dataset schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUpdateTrnDefLCDNCDMatDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUpdateTrnDefLCDNCDMatDateRow)
            
        End Class
        
    End Class
    
End Namespace
