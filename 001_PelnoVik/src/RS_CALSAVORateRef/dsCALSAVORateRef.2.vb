' Holds interest rate rows in memory, one per BizDate, each with a currency code, a credit type, a
' Short basis, a ParZero value and rates for fifteen terms from 0Day to 10Year. InitClass builds
' the 20 columns and their constraints, and InitVars rebinds the column fields by name on a clone.
' Typed rows come from NewRow through NewRowFromBuilder, which the add, new and find helpers cast
' to. The four row events re-raise the base DataTable notifications with the typed row.
' GetTypedTableSchema describes the table for XML schema export and adds the dataset schema to the
' caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVORateRef
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexInterestRateCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexInterestRateCalsavoRow)
        
        ''' <summary>
        ''' Each column property returns the field set in InitClass, or by InitVars for a clone, so
        ''' callers get this table's own DataColumn object rather than looking it up by name each
        ''' time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _1YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _2YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _3YearColumn() As Global.System.Data.DataColumn
            Get
                ' 3Year sits at ItemArray index 16, between 2Year and 5Year; there is no 4Year
                ' column, so term positions are not evenly spaced in years.
                Return Me.column3Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _5YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _7YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _10YearColumn() As Global.System.Data.DataColumn
            Get
                ' 10Year is the last of the 20 columns, at ItemArray index 19.
                Return Me.column10Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows also holds rows marked Deleted until changes are accepted, so this count
                ' can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexInterestRateCalsavoRow
            Get
                ' The index is a position in Rows, not a BizDate; an index outside 0 to Count - 1
                ' throws IndexOutOfRangeException.
                Return CType(Me.Rows(index),LorvoVexInterestRateCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Changing and Deleting are raised before the action on the row, Changed and Deleted after
        ''' it; handlers get the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInterestRateCalsavoRowChanging As LorvoVexInterestRateCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInterestRateCalsavoRowChanged As LorvoVexInterestRateCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInterestRateCalsavoRowDeleting As LorvoVexInterestRateCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexInterestRateCalsavoRowDeleted As LorvoVexInterestRateCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexInterestRateCalsavoRow(ByVal row As LorvoVexInterestRateCalsavoRow)
            ' The row must come from this table's NewLorvoVexInterestRateCalsavoRow. A row already in
            ' this table or another table is rejected with ArgumentException, and a duplicate
            ' BizDate with ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexInterestRateCalsavoRow(ByVal BizDate As Date, ByVal qCurrencyCode As String, ByVal CreditType As String, ByVal Basis As Short, ByVal ParZero As Double, ByVal _0Day As Double, ByVal _1Day As Double, ByVal _7Day As Double, ByVal _30Day As Double, ByVal _60Day As Double, ByVal _91Day As Double, ByVal _182Day As Double, ByVal _275Day As Double, ByVal _360Day As Double, ByVal _1Year As Double, ByVal _2Year As Double, ByVal _3Year As Double, ByVal _5Year As Double, ByVal _7Year As Double, ByVal _10Year As Double) As LorvoVexInterestRateCalsavoRow
            ' The new row is detached: it isn't counted or findable until Rows.Add below succeeds.
            Dim rowLorvoVexInterestRateCalsavoRow As LorvoVexInterestRateCalsavoRow = CType(Me.NewRow,LorvoVexInterestRateCalsavoRow)
            ' ItemArray assigns by position, so this order must match the order in which InitClass
            ' adds the columns; swapping two Double arguments, say _7Day and _30Day, stores each
            ' rate silently in the other's column.
            Dim columnValuesArray() As Object = New Object() {BizDate, qCurrencyCode, CreditType, Basis, ParZero, _0Day, _1Day, _7Day, _30Day, _60Day, _91Day, _182Day, _275Day, _360Day, _1Year, _2Year, _3Year, _5Year, _7Year, _10Year}
            ' Each value is converted to its column type on assignment, and a qCurrencyCode or
            ' CreditType longer than 3 characters is rejected here with ArgumentException because
            ' of MaxLength.
            rowLorvoVexInterestRateCalsavoRow.ItemArray = columnValuesArray
            ' If Add throws, the row stays detached and nothing is returned, so the table is
            ' unchanged.
            Me.Rows.Add(rowLorvoVexInterestRateCalsavoRow)
            Return rowLorvoVexInterestRateCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBizDate(ByVal BizDate As Date) As LorvoVexInterestRateCalsavoRow
            ' Find searches the primary key that Constraint1 sets on BizDate and returns Nothing
            ' when no row matches; the match is on the exact Date value, so a time of day other
            ' than midnight won't find a row stored at midnight of that day.
            Return CType(Me.Rows.Find(New Object() {BizDate}),LorvoVexInterestRateCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema but not the data; InitVars must run so the clone's
            ' typed column properties refer to the clone's own columns.
            Dim cln As LorvoVexInterestRateCalsavoDataTable = CType(MyBase.Clone,LorvoVexInterestRateCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a fresh instance, for example in Clone,
            ' so copies keep this typed class rather than a plain DataTable.
            Return New LorvoVexInterestRateCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and yields Nothing if the name is absent, in which
            ' case the matching column property then returns Nothing too.
            Me.columnBizDate = MyBase.Columns("BizDate")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnCreditType = MyBase.Columns("CreditType")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnParZero = MyBase.Columns("ParZero")
            Me.column0Day = MyBase.Columns("0Day")
            Me.column1Day = MyBase.Columns("1Day")
            Me.column7Day = MyBase.Columns("7Day")
            Me.column30Day = MyBase.Columns("30Day")
            Me.column60Day = MyBase.Columns("60Day")
            Me.column91Day = MyBase.Columns("91Day")
            Me.column182Day = MyBase.Columns("182Day")
            Me.column275Day = MyBase.Columns("275Day")
            Me.column360Day = MyBase.Columns("360Day")
            Me.column1Year = MyBase.Columns("1Year")
            Me.column2Year = MyBase.Columns("2Year")
            Me.column3Year = MyBase.Columns("3Year")
            Me.column5Year = MyBase.Columns("5Year")
            Me.column7Year = MyBase.Columns("7Year")
            Me.column10Year = MyBase.Columns("10Year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's position: BizDate 0,
            ' qCurrencyCode 1, CreditType 2, Basis 3, ParZero 4, then 0Day to 10Year at 5 to 19.
            ' MappingType.Element writes each value as a child element in XML.
            Me.columnBizDate = New Global.System.Data.DataColumn("BizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDate)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnCreditType = New Global.System.Data.DataColumn("CreditType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditType)
            Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnParZero = New Global.System.Data.DataColumn("ParZero", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParZero)
            Me.column0Day = New Global.System.Data.DataColumn("0Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            ' Only the fifteen columns whose names start with a digit carry these two extended
            ' properties, which pair the column name with its field name; they don't change stored
            ' values.
            Me.column0Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column0Day")
            Me.column0Day.ExtendedProperties.Add("Generator_UserColumnName", "0Day")
            MyBase.Columns.Add(Me.column0Day)
            Me.column1Day = New Global.System.Data.DataColumn("1Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Day")
            Me.column1Day.ExtendedProperties.Add("Generator_UserColumnName", "1Day")
            MyBase.Columns.Add(Me.column1Day)
            Me.column7Day = New Global.System.Data.DataColumn("7Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7Day")
            Me.column7Day.ExtendedProperties.Add("Generator_UserColumnName", "7Day")
            MyBase.Columns.Add(Me.column7Day)
            Me.column30Day = New Global.System.Data.DataColumn("30Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column30Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30Day")
            Me.column30Day.ExtendedProperties.Add("Generator_UserColumnName", "30Day")
            MyBase.Columns.Add(Me.column30Day)
            Me.column60Day = New Global.System.Data.DataColumn("60Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column60Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column60Day")
            Me.column60Day.ExtendedProperties.Add("Generator_UserColumnName", "60Day")
            MyBase.Columns.Add(Me.column60Day)
            Me.column91Day = New Global.System.Data.DataColumn("91Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column91Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column91Day")
            Me.column91Day.ExtendedProperties.Add("Generator_UserColumnName", "91Day")
            MyBase.Columns.Add(Me.column91Day)
            Me.column182Day = New Global.System.Data.DataColumn("182Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column182Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column182Day")
            Me.column182Day.ExtendedProperties.Add("Generator_UserColumnName", "182Day")
            MyBase.Columns.Add(Me.column182Day)
            Me.column275Day = New Global.System.Data.DataColumn("275Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column275Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column275Day")
            Me.column275Day.ExtendedProperties.Add("Generator_UserColumnName", "275Day")
            MyBase.Columns.Add(Me.column275Day)
            Me.column360Day = New Global.System.Data.DataColumn("360Day", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column360Day.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column360Day")
            Me.column360Day.ExtendedProperties.Add("Generator_UserColumnName", "360Day")
            MyBase.Columns.Add(Me.column360Day)
            Me.column1Year = New Global.System.Data.DataColumn("1Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Year")
            Me.column1Year.ExtendedProperties.Add("Generator_UserColumnName", "1Year")
            MyBase.Columns.Add(Me.column1Year)
            Me.column2Year = New Global.System.Data.DataColumn("2Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column2Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2Year")
            Me.column2Year.ExtendedProperties.Add("Generator_UserColumnName", "2Year")
            MyBase.Columns.Add(Me.column2Year)
            Me.column3Year = New Global.System.Data.DataColumn("3Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column3Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3Year")
            Me.column3Year.ExtendedProperties.Add("Generator_UserColumnName", "3Year")
            MyBase.Columns.Add(Me.column3Year)
            Me.column5Year = New Global.System.Data.DataColumn("5Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5Year")
            Me.column5Year.ExtendedProperties.Add("Generator_UserColumnName", "5Year")
            MyBase.Columns.Add(Me.column5Year)
            Me.column7Year = New Global.System.Data.DataColumn("7Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column7Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7Year")
            Me.column7Year.ExtendedProperties.Add("Generator_UserColumnName", "7Year")
            MyBase.Columns.Add(Me.column7Year)
            Me.column10Year = New Global.System.Data.DataColumn("10Year", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Year.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10Year")
            Me.column10Year.ExtendedProperties.Add("Generator_UserColumnName", "10Year")
            MyBase.Columns.Add(Me.column10Year)
            ' The last argument makes this unique constraint the table's primary key, which
            ' FindByBizDate and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBizDate}, true))
            Me.columnBizDate.AllowDBNull = false
            Me.columnBizDate.Unique = true
            ' Each of the 20 columns disallows DBNull and none sets a default value, so a row from
            ' NewLorvoVexInterestRateCalsavoRow must have every field assigned before it is added,
            ' or Rows.Add throws NoNullAllowedException.
            Me.columnqCurrencyCode.AllowDBNull = false
            ' A three-letter code fits; a four-letter value is rejected as soon as it is assigned.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnCreditType.AllowDBNull = false
            Me.columnCreditType.MaxLength = 3
            Me.columnBasis.AllowDBNull = false
            Me.columnParZero.AllowDBNull = false
            Me.column0Day.AllowDBNull = false
            Me.column1Day.AllowDBNull = false
            Me.column7Day.AllowDBNull = false
            Me.column30Day.AllowDBNull = false
            Me.column60Day.AllowDBNull = false
            Me.column91Day.AllowDBNull = false
            Me.column182Day.AllowDBNull = false
            Me.column275Day.AllowDBNull = false
            Me.column360Day.AllowDBNull = false
            Me.column1Year.AllowDBNull = false
            Me.column2Year.AllowDBNull = false
            Me.column3Year.AllowDBNull = false
            Me.column5Year.AllowDBNull = false
            Me.column7Year.AllowDBNull = false
            Me.column10Year.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexInterestRateCalsavoRow() As LorvoVexInterestRateCalsavoRow
            ' The returned row is detached, so it isn't in Rows, isn't counted and isn't found by
            ' BizDate until it is passed to AddLorvoVexInterestRateCalsavoRow.
            Return CType(Me.NewRow,LorvoVexInterestRateCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return LorvoVexInterestRateCalsavoRow. The casts in AddLorvoVexInterestRateCalsavoRow
            ' and NewLorvoVexInterestRateCalsavoRow depend on this.
            Return New LorvoVexInterestRateCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base DataTable uses this type when it builds arrays of rows, so those arrays
            ' hold LorvoVexInterestRateCalsavoRow.
            Return GetType(LorvoVexInterestRateCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the plain RowChanged event see the change
            ' before typed handlers do; the Nothing check only avoids building event args when no
            ' typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexInterestRateCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterestRateCalsavoRowChanged(Me, New LorvoVexInterestRateCalsavoRowChangeEvent(CType(e.Row,LorvoVexInterestRateCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the proposed value is stored; e.Action tells whether the row is being
            ' added, changed, committed or rolled back.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexInterestRateCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterestRateCalsavoRowChanging(Me, New LorvoVexInterestRateCalsavoRowChangeEvent(CType(e.Row,LorvoVexInterestRateCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' For a row that was loaded or accepted before the delete, its current values can no
            ' longer be read here and throw DeletedRowInaccessibleException; the Original version
            ' still holds them.
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexInterestRateCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterestRateCalsavoRowDeleted(Me, New LorvoVexInterestRateCalsavoRowChangeEvent(CType(e.Row,LorvoVexInterestRateCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row still has its current values, so a handler can read them before
            ' they become inaccessible.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexInterestRateCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexInterestRateCalsavoRowDeleting(Me, New LorvoVexInterestRateCalsavoRowChangeEvent(CType(e.Row,LorvoVexInterestRateCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexInterestRateCalsavoRow(ByVal row As LorvoVexInterestRateCalsavoRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so the removal
            ' isn't kept as a pending delete for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type built here allows any number of XSD elements, then one diffgram element,
            ' and has two fixed attributes naming the dataset namespace and this table's type
            ' name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This dataset instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle marks MaxOccurs as unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MaxOccurs left at its default of 1, exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexInterestRateCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for this target namespace, each one is written out
            ' and compared with the dataset schema, so an identical schema isn't added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated before the next
                        ' schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths can't be identical, so only same-length schemas are
                        ' compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together and stop at the first differing byte
                            ' or at the end of s1; for two 500-byte schemas that differ at byte
                            ' 120, the loop stops with s1.Position at 120, not 500, and the next
                            ' candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in the set and the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs Finally, so both streams
                                ' are closed on this path as well.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace had no schemas or none was byte-identical; the dataset
            ' schema is added once and the type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
