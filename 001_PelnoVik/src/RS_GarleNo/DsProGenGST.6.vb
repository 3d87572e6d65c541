' Defines a strongly typed table of 24 columns and a typed row class for a second table whose
' three properties read and write through that table's columns. For the first table, InitClass
' builds the columns in a fixed order and stores each in a field, and the column properties return
' those fields. InitVars binds the same fields again by column name, which Clone needs because its
' copy gets fresh columns. New rows come from NewRowFromBuilder, so the casts in the indexer,
' NewRow wrapper and add helper hold, and each base row event is repeated as a typed event.
' GetTypedTableSchema describes the table for XML schema consumers and adds the dataset schema to
' the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spSplitServNGSTFeeDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSplitServNGSTFeeRow)
            
            ''' <summary>
            ''' Returns the column object kept in the field that InitClass assigns and that InitVars
            ''' assigns again after cloning, so it is usable as a fast index into rows of this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Integer column marked read-only in InitClass; a row's value can be supplied while
            ''' the row is still detached, but assigning it after the row joins the table raises a
            ''' ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRate
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column, also read-only once a row is in the table, so totals are set before
            ''' adding the row, as the add helper does through ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxCode
                End Get
            End Property
            
            ''' <summary>
            ''' String column that is both read-only and limited to 20 characters by InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal column under the same read-only rule as the other amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPGSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPGSTNo
                End Get
            End Property
            
            ''' <summary>
            ''' Last column in the table's order, so it is the final element of any ItemArray for
            ''' this table, at index 23.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJournalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in the row collection, including rows that are marked
                    ' Deleted but not yet accepted, so it can be larger than the number of live
                    ' rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spSplitServNGSTFeeRow
                Get
                    ' Indexes the row collection by position and casts the result; an index
                    ' outside 0 to Count - 1 throws from the collection before the cast runs.
                    Return CType(Me.Rows(index),spSplitServNGSTFeeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, raised only from OnRowChanging
            ''' below; handlers get the row already cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowChanging As spSplitServNGSTFeeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowChanged As spSplitServNGSTFeeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked Deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowDeleting As spSplitServNGSTFeeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowDeleted As spSplitServNGSTFeeRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
                ' Adds a row made by NewspSplitServNGSTFeeRow; the collection rejects a row that
                ' already belongs to this or another table, and null checks on the four required
                ' columns apply at this point.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspSplitServNGSTFeeRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal GLCode As String, ByVal qSplitGL As String, ByVal qPaymentType As String, ByVal Description As String, ByVal SplitDrGL As String, ByVal SplitCrGL As String, ByVal ServDrGL As String, ByVal ServCrGL As String, ByVal GSTDrGL As String, ByVal GSTCrGL As String, ByVal GSTPmtFlag As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal GSTRate As Integer, ByVal TotalAmt As Decimal, ByVal TaxCode As String, ByVal qCPCode As String, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal, ByVal CPGSTNo As String, ByVal JournalFlag As Integer) As spSplitServNGSTFeeRow
                ' NewRow goes through NewRowFromBuilder, so the returned row is always the typed
                ' class and this cast cannot fail.
                Dim rowspSplitServNGSTFeeRow As spSplitServNGSTFeeRow = CType(Me.NewRow,spSplitServNGSTFeeRow)
                ' Element order must match the column order built in InitClass, because ItemArray
                ' assigns by position: index 0 goes to TBDate, index 16 to GSTRate, index 17 to
                ' TotalAmt and index 23 to JournalFlag.
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, GLCode, qSplitGL, qPaymentType, Description, SplitDrGL, SplitCrGL, ServDrGL, ServCrGL, GSTDrGL, GSTCrGL, GSTPmtFlag, KeyInDate, KeyInBy, GSTRate, TotalAmt, TaxCode, qCPCode, ServAmt, GSTAmt, CPGSTNo, JournalFlag}
                ' Values are assigned while the row is still detached, which is why the read-only
                ' columns accept them; a string longer than its column's MaxLength, for example a
                ' four-character qCurrencyCode against a limit of 3, raises an ArgumentException
                ' here.
                rowspSplitServNGSTFeeRow.ItemArray = columnValuesArray
                ' Adding the row is where AllowDBNull is enforced, so a DBNull in TBDate,
                ' qFundCode, qCurrencyCode or GLCode fails at this step and the row is not added.
                Me.Rows.Add(rowspSplitServNGSTFeeRow)
                ' Returns the same row that is now attached, so callers can keep editing its
                ' writable columns.
                Return rowspSplitServNGSTFeeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, but the column fields of that copy are still unset until
                ' InitVars binds them to the copy's own columns.
                Dim cln As spSplitServNGSTFeeDataTable = CType(MyBase.Clone,spSplitServNGSTFeeDataTable)
                ' Without this step the column properties of the clone would return Nothing, and
                ' every typed row accessor on the clone would fail.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class lets the base Clone and Copy paths produce a
                ' spSplitServNGSTFeeDataTable rather than a plain DataTable, which the cast in
                ' Clone depends on.
                Return New spSplitServNGSTFeeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name; the name indexer returns Nothing for a name that
                ' is not in the collection, so these strings must stay identical to the ones used
                ' in InitClass.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqSplitGL = MyBase.Columns("qSplitGL")
                Me.columnqPaymentType = MyBase.Columns("qPaymentType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSplitDrGL = MyBase.Columns("SplitDrGL")
                Me.columnSplitCrGL = MyBase.Columns("SplitCrGL")
                Me.columnServDrGL = MyBase.Columns("ServDrGL")
                Me.columnServCrGL = MyBase.Columns("ServCrGL")
                Me.columnGSTDrGL = MyBase.Columns("GSTDrGL")
                Me.columnGSTCrGL = MyBase.Columns("GSTCrGL")
                Me.columnGSTPmtFlag = MyBase.Columns("GSTPmtFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnGSTRate = MyBase.Columns("GSTRate")
                Me.columnTotalAmt = MyBase.Columns("TotalAmt")
                Me.columnTaxCode = MyBase.Columns("TaxCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnServAmt = MyBase.Columns("ServAmt")
                Me.columnGSTAmt = MyBase.Columns("GSTAmt")
                Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
                Me.columnJournalFlag = MyBase.Columns("JournalFlag")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are created and added in this exact order, and that order fixes the
                ' ItemArray positions used by the add helper; each uses element mapping, so it is
                ' written as a child element in XML.
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqSplitGL = New Global.System.Data.DataColumn("qSplitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSplitGL)
                Me.columnqPaymentType = New Global.System.Data.DataColumn("qPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSplitDrGL = New Global.System.Data.DataColumn("SplitDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSplitDrGL)
                Me.columnSplitCrGL = New Global.System.Data.DataColumn("SplitCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSplitCrGL)
                Me.columnServDrGL = New Global.System.Data.DataColumn("ServDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServDrGL)
                Me.columnServCrGL = New Global.System.Data.DataColumn("ServCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServCrGL)
                Me.columnGSTDrGL = New Global.System.Data.DataColumn("GSTDrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTDrGL)
                Me.columnGSTCrGL = New Global.System.Data.DataColumn("GSTCrGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTCrGL)
                ' GSTPmtFlag, GSTRate and JournalFlag are Integer columns, whereas TotalAmt,
                ' ServAmt and GSTAmt are Decimal, so values passed to them are converted to these
                ' types when stored.
                Me.columnGSTPmtFlag = New Global.System.Data.DataColumn("GSTPmtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPmtFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnGSTRate = New Global.System.Data.DataColumn("GSTRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRate)
                Me.columnTotalAmt = New Global.System.Data.DataColumn("TotalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmt)
                Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnServAmt = New Global.System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New Global.System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                Me.columnCPGSTNo = New Global.System.Data.DataColumn("CPGSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPGSTNo)
                Me.columnJournalFlag = New Global.System.Data.DataColumn("JournalFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalFlag)
                ' Only these four columns refuse DBNull, and the constraint is checked when a row
                ' is added or its values are changed, not when a detached row is filled.
                Me.columnTBDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits apply only to string columns and are checked when a value is
                ' assigned; qFundCode allows 15 characters and qCurrencyCode 3.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                ' qSplitGL and the six Dr/Cr ledger columns share a limit of 6 characters and stay
                ' nullable, as do the remaining columns that have no AllowDBNull setting.
                Me.columnqSplitGL.MaxLength = 6
                Me.columnqPaymentType.MaxLength = 5
                Me.columnDescription.MaxLength = 150
                Me.columnSplitDrGL.MaxLength = 6
                Me.columnSplitCrGL.MaxLength = 6
                Me.columnServDrGL.MaxLength = 6
                Me.columnServCrGL.MaxLength = 6
                Me.columnGSTDrGL.MaxLength = 6
                Me.columnGSTCrGL.MaxLength = 6
                Me.columnKeyInBy.MaxLength = 20
                ' GSTRate, TotalAmt, qCPCode, ServAmt, GSTAmt, CPGSTNo and JournalFlag are
                ' read-only, so their values are fixed once a row is in the table; editing code
                ' should only set them before the row is added.
                Me.columnGSTRate.ReadOnly = true
                Me.columnTotalAmt.ReadOnly = true
                Me.columnTaxCode.MaxLength = 10
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
                Me.columnCPGSTNo.ReadOnly = true
                ' CPGSTNo combines read-only with a 50-character limit, so an overlong value fails
                ' at assignment even on a detached row.
                Me.columnCPGSTNo.MaxLength = 50
                Me.columnJournalFlag.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspSplitServNGSTFeeRow() As spSplitServNGSTFeeRow
                ' Gives a detached typed row holding default values; it is not part of the table
                ' until passed to AddspSplitServNGSTFeeRow.
                Return CType(Me.NewRow,spSplitServNGSTFeeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base row factory for every new row, including rows created while
                ' loading data, and this is what makes every row in the table the typed class.
                Return New spSplitServNGSTFeeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type it holds, which it uses when it builds
                ' arrays of rows.
                Return GetType(spSplitServNGSTFeeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed ones.
                MyBase.OnRowChanged(e)
                ' Checks the event's backing delegate so that no event arguments are created when
                ' nothing is subscribed.
                If (Not (Me.spSplitServNGSTFeeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowChanged(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs during the change, before it is final, so an exception thrown by a typed
                ' handler surfaces to the code that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spSplitServNGSTFeeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowChanging(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row is marked Deleted; the cast still succeeds because the row
                ' object keeps its typed class.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spSplitServNGSTFeeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowDeleted(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spSplitServNGSTFeeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowDeleting(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
                ' Removing through the collection takes the row out at once instead of marking it
                ' Deleted, so no pending deletion remains in the table's change tracking.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a schema type whose content is a sequence of wildcards and whose
                ' attributes carry the dataset namespace and the table's type name, so a consumer
                ' can resolve the table through the dataset schema.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is made only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' from zero up to Decimal.MaxValue, and validates them laxly.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the dataset's own namespace, so it must agree with the target namespace
                ' of the schema added to the set below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spSplitServNGSTFeeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Dataset schema that will be compared with, or added to, the caller's schema set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas under this namespace, each one is serialized
                ' and compared byte for byte; an exact match means the schema is already present,
                ' and the method returns without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1 and reused as the reference for
                        ' every candidate in the set.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so that bytes from the previous
                            ' schema cannot remain in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot be identical, so only candidates with the
                            ' same serialized length are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte at a time, until either
                                ' a mismatch occurs or s1 is exhausted, for example stopping at
                                ' position 40 of 900 if the bytes first differ there.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means that every byte matched, so the
                                ' identical schema is already in the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when a different schema
                ' already uses the same namespace, so that schema is added next to it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoAAAGSTPmtRecTypeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Keeps a reference to the owning table so that each property can reach its column
            ''' object directly instead of looking it up by name.
            ''' </summary>
            Private tableBoAAAGSTPmtRecTypeCalsavo As BoAAAGSTPmtRecTypeCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The builder has already attached the row to its table, so the cast requires the
                ' row to have been created by a BoAAAGSTPmtRecTypeCalsavoDataTable.
                Me.tableBoAAAGSTPmtRecTypeCalsavo = CType(Me.Table,BoAAAGSTPmtRecTypeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' The column accessors used by this row's properties belong to
            ''' BoAAAGSTPmtRecTypeCalsavoDataTable, which the constructor's cast makes sure the row
            ''' has.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPmtRecType() As String
                Get
                    ' VB's CType cannot turn DBNull into a String, so reading this property on a
                    ' row whose value is DBNull throws an InvalidCastException.
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn),String)
                End Get
                Set
                    ' Writes through the row indexer, so the owning table's change events fire and
                    ' its column rules, such as length limits or read-only flags, are applied to
                    ' the new value.
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.qPmtRecTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' Same DBNull behaviour as qPmtRecType: a null stored value makes this getter
                    ' throw instead of returning Nothing.
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Date is a value type, so a DBNull stored value cannot be converted and the
                    ' getter throws an InvalidCastException.
                    Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date is boxed and stored through the indexer, so it goes through the
                    ' same change events and checks as the string setters.
                    Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
