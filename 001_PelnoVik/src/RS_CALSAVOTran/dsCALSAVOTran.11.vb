' Defines a typed table of security records, one row per stock code, with 31 columns that may not
' be null and that carry set .NET types and string length limits. InitClass builds the columns in
' a fixed order and makes qStockCode the primary key. The positional
' AddaaDORDAVIOSecurityCalsavoRow overload and FindByqStockCode both depend on that setup.
' NewRowFromBuilder makes every row the table creates a typed row, and the four On* overrides pass
' base row events on as typed events. GetTypedTableSchema describes the table as an XML schema
' type and adds the owning dataset's schema to a schema set only when a byte-identical copy is not
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSecurityCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSecurityCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base class has raised its own RowChanging, before
        ''' the proposed add, edit or commit takes effect. An exception thrown by a handler
        ''' propagates to the code that made the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityCalsavoRowChanging As aaDORDAVIOSecurityCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change has been applied and after the base RowChanged
        ''' event. The event args carry the typed row and the DataRowAction that caused it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityCalsavoRowChanged As aaDORDAVIOSecurityCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds readable current values, so a
        ''' handler can still inspect the row's fields.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityCalsavoRowDeleting As aaDORDAVIOSecurityCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted. By then the row is in the Deleted state, so reading its
        ''' current values throws DeletedRowInaccessibleException, although its original version is
        ''' still readable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityCalsavoRowDeleted As aaDORDAVIOSecurityCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller has built, normally one obtained from
        ''' NewaaDORDAVIOSecurityCalsavoRow and then filled in. The row must be detached and must
        ''' belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOSecurityCalsavoRow(ByVal row As aaDORDAVIOSecurityCalsavoRow)
            ' Rows.Add checks every constraint here. A qStockCode already in the table raises
            ' ConstraintException, and any column left as DBNull raises NoNullAllowedException,
            ' because no column in this table allows nulls.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The 31 parameters follow column ordinal order, and
        ''' the value types match the column types set in InitClass: Double for IssuedSize, Short
        ''' for the sector and flag columns, Decimal for RebateFeeRate, and so on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOSecurityCalsavoRow( _
                    ByVal qStockCode As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal ComplianceAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal qProductType As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal RebatableFlag As Boolean,  _
                    ByVal RebateFeeRate As Decimal,  _
                    ByVal IDSource As Integer,  _
                    ByVal ValMethod As String,  _
                    ByVal qUTFLink As String,  _
                    ByVal qCommAssetClass As String) As aaDORDAVIOSecurityCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds for a row that
            ' this table creates.
            Dim rowaaDORDAVIOSecurityCalsavoRow As aaDORDAVIOSecurityCalsavoRow = CType(Me.NewRow,aaDORDAVIOSecurityCalsavoRow)
            ' Values are matched to columns purely by position. Swapping two parameters of the
            ' same type, for example qEqtLink and qBndLink, puts the data in the wrong columns
            ' without raising any error.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, ValMethod, qUTFLink, qCommAssetClass}
            ' Setting ItemArray converts and checks each value against its column. A string longer
            ' than the column's MaxLength raises ArgumentException at this point. For example, a
            ' qCountryID of three characters fails, because that column allows only 2.
            rowaaDORDAVIOSecurityCalsavoRow.ItemArray = columnValuesArray
            ' The row joins the table only here, so the primary key check against qStockCode
            ' happens at this step. If this line throws, the row stays detached and the table is
            ' left unchanged.
            Me.Rows.Add(rowaaDORDAVIOSecurityCalsavoRow)
            ' The returned row is the same object that is now in the table, so later edits through
            ' it change the table directly.
            Return rowaaDORDAVIOSecurityCalsavoRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key. It returns Nothing when no row has that stock code.
        ''' Whether the comparison ignores case follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As aaDORDAVIOSecurityCalsavoRow
            ' Rows.Find needs the primary key that InitClass sets through the UniqueConstraint
            ' flagged as a primary key. A one-element array is passed because that key has a
            ' single column.
            Return CType(Me.Rows.Find(New Object() {qStockCode}),aaDORDAVIOSecurityCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure but not its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the new table through CreateInstance and adds the new table's
            ' own column objects.
            Dim cln As aaDORDAVIOSecurityCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSecurityCalsavoDataTable)
            ' The typed column fields of the copy are pointed at the copy's own DataColumn
            ' objects, so the copy's accessors read its own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone and Copy produce this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOSecurityCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. Columns(name) returns Nothing for a name the table
        ''' lacks, so if a column is renamed in InitClass but not here, its field silently becomes
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnIDSource = MyBase.Columns("IDSource")
            Me.columnValMethod = MyBase.Columns("ValMethod")
            Me.columnqUTFLink = MyBase.Columns("qUTFLink")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal.
            ' AddaaDORDAVIOSecurityCalsavoRow's positional array relies on that order.
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceAssetClass)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            ' IssuedSize is stored as Double, so it can't hold exact decimal fractions.
            ' RebateFeeRate is stored as Decimal.
            Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            ' The sector columns and the Inactive, ListedFlag and IslamicFlag columns are Short.
            ' Values passed to them must fit between -32768 and 32767.
            Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            ' KeyInDate is a Date column and, like every column here, it is required. A row
            ' therefore can't be added without an entry date.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' RebatableFlag is the only Boolean column. The other flag-like columns are stored as
            ' Short numbers.
            Me.columnRebatableFlag = New Global.System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebatableFlag)
            Me.columnRebateFeeRate = New Global.System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnIDSource = New Global.System.Data.DataColumn("IDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSource)
            Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnqUTFLink = New Global.System.Data.DataColumn("qUTFLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFLink)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            ' The final True makes this constraint the table's primary key on qStockCode.
            ' FindByqStockCode and Rows.Find depend on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqStockCode}, true))
            ' From here on, every one of the 31 columns gets AllowDBNull set to false, so every
            ' field must hold a value before the row is added.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.Unique = true
            ' Each of the 19 string columns gets a MaxLength, ranging from 2 for qCountryID up to
            ' 500 for Description. Longer values are rejected when they are assigned, not cut
            ' short.
            Me.columnqStockCode.MaxLength = 50
            Me.columnqEqtLink.AllowDBNull = false
            Me.columnqEqtLink.MaxLength = 50
            Me.columnqBndLink.AllowDBNull = false
            Me.columnqBndLink.MaxLength = 50
            Me.columnqCshLink.AllowDBNull = false
            Me.columnqCshLink.MaxLength = 50
            Me.columnqDerLink.AllowDBNull = false
            Me.columnqDerLink.MaxLength = 50
            Me.columnISINCode.AllowDBNull = false
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnComplianceAssetClass.AllowDBNull = false
            Me.columnComplianceAssetClass.MaxLength = 10
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnqProductType.AllowDBNull = false
            ' qProductType, qAssetAccType, StockCurrency and ValMethod each allow at most 3
            ' characters.
            Me.columnqProductType.MaxLength = 3
            ' Numeric, Date and Boolean columns get no MaxLength, because that setting applies
            ' only to string columns.
            Me.columnIssuedSize.AllowDBNull = false
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqKLSESector.AllowDBNull = false
            Me.columnqIntSector.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnInactive.AllowDBNull = false
            Me.columnStockCycle.AllowDBNull = false
            Me.columnLowCostMV.AllowDBNull = false
            Me.columnListedFlag.AllowDBNull = false
            Me.columnIslamicFlag.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnRebatableFlag.AllowDBNull = false
            Me.columnRebateFeeRate.AllowDBNull = false
            Me.columnIDSource.AllowDBNull = false
            Me.columnValMethod.AllowDBNull = false
            Me.columnValMethod.MaxLength = 3
            Me.columnqUTFLink.AllowDBNull = false
            Me.columnqUTFLink.MaxLength = 50
            Me.columnqCommAssetClass.AllowDBNull = false
            Me.columnqCommAssetClass.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOSecurityCalsavoRow() As aaDORDAVIOSecurityCalsavoRow
            ' The new row is detached. It joins the table only through AddaaDORDAVIOSecurityCalsavoRow,
            ' after every column has been given a value.
            Return CType(Me.NewRow,aaDORDAVIOSecurityCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow build typed rows. The casts in NewaaDORDAVIOSecurityCalsavoRow and
            ' AddaaDORDAVIOSecurityCalsavoRow rely on this.
            Return New aaDORDAVIOSecurityCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which class its rows are, so that the base class creates arrays
        ''' of this row type where it needs them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOSecurityCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the untyped RowChanged event run before
            ' those on the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event args are built only when a handler is attached, so no object is
            ' allocated when nobody is listening.
            If (Not (Me.aaDORDAVIOSecurityCalsavoRowChangedEvent) Is Nothing) Then
                ' The cast cannot fail for rows this table created, because of NewRowFromBuilder.
                ' The e.Action value is passed on unchanged, so handlers can tell an add from a
                ' change or a commit.
                RaiseEvent aaDORDAVIOSecurityCalsavoRowChanged(Me, New aaDORDAVIOSecurityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the proposed values take effect. If a handler throws, the exception
            ' reaches the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOSecurityCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityCalsavoRowChanging(Me, New aaDORDAVIOSecurityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is already marked Deleted, so typed handlers see it only
            ' through its original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOSecurityCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityCalsavoRowDeleted(Me, New aaDORDAVIOSecurityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is still readable here, so this is the last point at which handlers can read
            ' its current field values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOSecurityCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityCalsavoRowDeleting(Me, New aaDORDAVIOSecurityCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection entirely. Unlike calling Delete on the row, this
        ''' leaves no Deleted row behind to record the removal when changes are saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOSecurityCalsavoRow(ByVal row As aaDORDAVIOSecurityCalsavoRow)
            ' Removing a row that is not in this table raises an exception from the base
            ' collection.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds an XML schema complex type for this table and makes sure the owning dataset's
        ''' schema is in the given set, without adding a second copy of a schema that is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only so that its namespace and its serialised schema can
            ' be read. It holds no data.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' processed laxly, so an inline schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' carries the table's rows along with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed namespace attribute ties the type to the dataset's namespace, so a reader
            ' can check that it matches.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The tableTypeName attribute records which typed table class the type stands for.
            attribute2.FixedValue = "aaDORDAVIOSecurityCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to the set at the end unless an identical copy is found
            ' in the loop below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas are compared only when the set already holds something in the same target
            ' namespace. Otherwise the method goes straight to the add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once, and each candidate schema is
                    ' rewritten into s2 on every pass of the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each write, so that bytes left over from a longer
                        ' earlier schema don't affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. Only streams of equal size
                        ' get the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The two streams are read in step until either a byte differs or s1
                            ' runs out. For example, with two 100-byte schemas that first differ
                            ' at byte 40, the loop stops with s1.Position at 40, short of 100.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set. The method then returns without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every path through the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in the namespace matched byte for byte, or when the namespace
            ' was absent. The dataset schema is added at this point.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
