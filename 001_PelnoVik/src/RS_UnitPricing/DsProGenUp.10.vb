' Defines two typed tables inside the DsProGenUp DataSet. The first holds event rows keyed by a
' required, unique qEventID, with dates, per-unit and total amounts, tax figures, prices, a status
' and audit columns. InitClass builds its columns and constraints, and InitVars re-binds the
' column fields after cloning. The row-factory overrides make the base DataTable hand out only
' typed rows, and the typed change events wrap the base row events. GetTypedTableSchema gives XML
' serialization a schema and registers the DataSet schema once per schema set. The second table
' holds NAV and adjustment figures, with constructors, typed column accessors, a row indexer and
' typed events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenUp
        Inherits System.Data.DataSet
        
        Public Partial Class aaDORDAVIOFundIncomeDistEventDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOFundIncomeDistEventRow)
            
            ''' <summary>
            ''' Column fields are filled either by InitClass, which creates the columns, or by
            ''' InitVars, which looks up existing columns by name. Typed accessors read these
            ''' fields, so they stay Nothing until one of those two methods has run.
            ''' </summary>
            Private columnqEventID As System.Data.DataColumn
            
            Private columnDescription As System.Data.DataColumn
            
            Private columnDistType As System.Data.DataColumn
            
            Private columnDistNo As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnSupplierCode As System.Data.DataColumn
            
            ''' <summary>
            ''' The four event date columns are typed as Date and are required, so every row must
            ''' carry all four before it can be added.
            ''' </summary>
            Private columnEntitlementDate As System.Data.DataColumn
            
            Private columnExDate As System.Data.DataColumn
            
            Private columnPaymentDate As System.Data.DataColumn
            
            Private columnReInvestDate As System.Data.DataColumn
            
            ''' <summary>
            ''' Per-unit amounts, rates, prices and the split factor are typed as Double, while unit
            ''' counts and money totals are Decimal. Assigning one to the other needs an explicit
            ''' conversion under a typed accessor.
            ''' </summary>
            Private columnGrossDistPerUnit As System.Data.DataColumn
            
            Private columnDistributionPerUnit As System.Data.DataColumn
            
            Private columnTotalUnits As System.Data.DataColumn
            
            Private columnTaxRate As System.Data.DataColumn
            
            Private columnReinvestAmt As System.Data.DataColumn
            
            Private columnDividendEqualization As System.Data.DataColumn
            
            Private columnTotalDistribution As System.Data.DataColumn
            
            Private columnTaxableIncome As System.Data.DataColumn
            
            Private columnLocalTaxation As System.Data.DataColumn
            
            Private columnForeignTaxation As System.Data.DataColumn
            
            Private columnNonAllowableExp As System.Data.DataColumn
            
            Private columnNonTaxableInc As System.Data.DataColumn
            
            Private columnNetDistAmount As System.Data.DataColumn
            
            Private columnExPrice As System.Data.DataColumn
            
            Private columnCumPrice As System.Data.DataColumn
            
            Private columnNAVBeforeDistribution As System.Data.DataColumn
            
            Private columnNAVAfterDistribution As System.Data.DataColumn
            
            Private columnWTHTaxRate As System.Data.DataColumn
            
            Private columnWTHTaxAmt As System.Data.DataColumn
            
            Private columnReinvestUnit As System.Data.DataColumn
            
            Private columnWTHTaxUnit As System.Data.DataColumn
            
            Private columnUnitSplitFactor As System.Data.DataColumn
            
            ''' <summary>
            ''' Status and StatusDesc are both required strings with separate length limits, so a
            ''' row needs both before it is added.
            ''' </summary>
            Private columnStatus As System.Data.DataColumn
            
            Private columnStatusDesc As System.Data.DataColumn
            
            ''' <summary>
            ''' The four audit columns (key-in and approval, each with user and date) are required,
            ''' so a new row cannot be added until approval fields are filled as well.
            ''' </summary>
            Private columnLastKeyInBy As System.Data.DataColumn
            
            Private columnLastKeyInDate As System.Data.DataColumn
            
            Private columnLastApprovedBy As System.Data.DataColumn
            
            Private columnLastApprovedDate As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventID(ByVal qEventID As String) As aaDORDAVIOFundIncomeDistEventRow
                ' Rows.Find searches on the table's primary key, which InitClass sets to qEventID
                ' through Constraint1. The key array therefore holds that single value. A missing
                ' ID returns Nothing, and the CType passes Nothing through unchanged.
                Return CType(Me.Rows.Find(New Object() {qEventID}),aaDORDAVIOFundIncomeDistEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the column schema into a fresh instance obtained from
                ' CreateInstance. The clone's column fields must then point at its own columns,
                ' which is why InitVars runs before the clone is returned.
                Dim cln As aaDORDAVIOFundIncomeDistEventDataTable = CType(MyBase.Clone,aaDORDAVIOFundIncomeDistEventDataTable)
                ' Without this call, the typed accessors on the clone would read column objects
                ' that do not belong to the clone's Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this wherever it needs a new empty table, for example in
                ' Clone, so the copy is of this typed class rather than a plain DataTable.
                Return New aaDORDAVIOFundIncomeDistEventDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name. If a column is missing, the indexer returns
                ' Nothing and the matching field stays Nothing, which surfaces later as a
                ' NullReferenceException in any typed accessor that uses it.
                Me.columnqEventID = MyBase.Columns("qEventID")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnDistType = MyBase.Columns("DistType")
                Me.columnDistNo = MyBase.Columns("DistNo")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSupplierCode = MyBase.Columns("SupplierCode")
                Me.columnEntitlementDate = MyBase.Columns("EntitlementDate")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnReInvestDate = MyBase.Columns("ReInvestDate")
                Me.columnGrossDistPerUnit = MyBase.Columns("GrossDistPerUnit")
                Me.columnDistributionPerUnit = MyBase.Columns("DistributionPerUnit")
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnReinvestAmt = MyBase.Columns("ReinvestAmt")
                Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
                Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
                Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
                Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
                Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
                Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
                Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
                Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
                Me.columnExPrice = MyBase.Columns("ExPrice")
                Me.columnCumPrice = MyBase.Columns("CumPrice")
                Me.columnNAVBeforeDistribution = MyBase.Columns("NAVBeforeDistribution")
                Me.columnNAVAfterDistribution = MyBase.Columns("NAVAfterDistribution")
                Me.columnWTHTaxRate = MyBase.Columns("WTHTaxRate")
                Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
                Me.columnReinvestUnit = MyBase.Columns("ReinvestUnit")
                Me.columnWTHTaxUnit = MyBase.Columns("WTHTaxUnit")
                Me.columnUnitSplitFactor = MyBase.Columns("UnitSplitFactor")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnStatusDesc = MyBase.Columns("StatusDesc")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element in XML
                ' output. The column order added here is also the order of the values in
                ' ItemArray.
                Me.columnqEventID = New System.Data.DataColumn("qEventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnDistType = New System.Data.DataColumn("DistType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistType)
                ' DistNo is the only Integer column. A fractional value assigned through ItemArray
                ' is converted by the column, and a non-numeric value fails the assignment.
                Me.columnDistNo = New System.Data.DataColumn("DistNo", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistNo)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSupplierCode = New System.Data.DataColumn("SupplierCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCode)
                Me.columnEntitlementDate = New System.Data.DataColumn("EntitlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntitlementDate)
                Me.columnExDate = New System.Data.DataColumn("ExDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExDate)
                Me.columnPaymentDate = New System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnReInvestDate = New System.Data.DataColumn("ReInvestDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReInvestDate)
                Me.columnGrossDistPerUnit = New System.Data.DataColumn("GrossDistPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossDistPerUnit)
                Me.columnDistributionPerUnit = New System.Data.DataColumn("DistributionPerUnit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionPerUnit)
                ' TotalUnits uses Decimal, so unit counts keep exact decimal digits, unlike the
                ' Double rate and price columns.
                Me.columnTotalUnits = New System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnTaxRate = New System.Data.DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnReinvestAmt = New System.Data.DataColumn("ReinvestAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestAmt)
                Me.columnDividendEqualization = New System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTotalDistribution = New System.Data.DataColumn("TotalDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalDistribution)
                Me.columnTaxableIncome = New System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnLocalTaxation = New System.Data.DataColumn("LocalTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalTaxation)
                Me.columnForeignTaxation = New System.Data.DataColumn("ForeignTaxation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignTaxation)
                Me.columnNonAllowableExp = New System.Data.DataColumn("NonAllowableExp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowableExp)
                Me.columnNonTaxableInc = New System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnNetDistAmount = New System.Data.DataColumn("NetDistAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistAmount)
                Me.columnExPrice = New System.Data.DataColumn("ExPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPrice)
                Me.columnCumPrice = New System.Data.DataColumn("CumPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCumPrice)
                Me.columnNAVBeforeDistribution = New System.Data.DataColumn("NAVBeforeDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBeforeDistribution)
                Me.columnNAVAfterDistribution = New System.Data.DataColumn("NAVAfterDistribution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVAfterDistribution)
                Me.columnWTHTaxRate = New System.Data.DataColumn("WTHTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxRate)
                Me.columnWTHTaxAmt = New System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxAmt)
                Me.columnReinvestUnit = New System.Data.DataColumn("ReinvestUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReinvestUnit)
                Me.columnWTHTaxUnit = New System.Data.DataColumn("WTHTaxUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTaxUnit)
                Me.columnUnitSplitFactor = New System.Data.DataColumn("UnitSplitFactor", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitSplitFactor)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnStatusDesc = New System.Data.DataColumn("StatusDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatusDesc)
                Me.columnLastKeyInBy = New System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                ' Passing true as the last argument makes this unique constraint the table's
                ' primary key. That key is what Rows.Find in FindByqEventID relies on. Adding a
                ' second row with an existing qEventID raises a ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventID}, true))
                ' The key column rejects DBNull, so a row without an ID cannot be added.
                Me.columnqEventID.AllowDBNull = false
                Me.columnqEventID.Unique = true
                ' MaxLength applies only to String columns. Assigning a 21-character qEventID
                ' exceeds the limit of 20 and throws when the value is set, not later when the row
                ' is saved.
                Me.columnqEventID.MaxLength = 20
                ' Description allows up to 500 characters and is required, so an empty string is
                ' accepted but a DBNull value is not.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                ' DistType, qFundCode and SupplierCode carry limits of 50, 15 and 30 characters.
                ' Values from the database wider than these fail when the rows are filled.
                Me.columnDistType.AllowDBNull = false
                Me.columnDistType.MaxLength = 50
                ' From here on, every numeric and date column is set to reject DBNull. None of
                ' them is given a default value, so a new row must have each one assigned before
                ' Rows.Add, or the add raises NoNullAllowedException.
                Me.columnDistNo.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSupplierCode.AllowDBNull = false
                Me.columnSupplierCode.MaxLength = 30
                Me.columnEntitlementDate.AllowDBNull = false
                Me.columnExDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnReInvestDate.AllowDBNull = false
                Me.columnGrossDistPerUnit.AllowDBNull = false
                Me.columnDistributionPerUnit.AllowDBNull = false
                Me.columnTotalUnits.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnReinvestAmt.AllowDBNull = false
                Me.columnDividendEqualization.AllowDBNull = false
                Me.columnTotalDistribution.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnLocalTaxation.AllowDBNull = false
                Me.columnForeignTaxation.AllowDBNull = false
                Me.columnNonAllowableExp.AllowDBNull = false
                Me.columnNonTaxableInc.AllowDBNull = false
                Me.columnNetDistAmount.AllowDBNull = false
                Me.columnExPrice.AllowDBNull = false
                Me.columnCumPrice.AllowDBNull = false
                Me.columnNAVBeforeDistribution.AllowDBNull = false
                Me.columnNAVAfterDistribution.AllowDBNull = false
                Me.columnWTHTaxRate.AllowDBNull = false
                Me.columnWTHTaxAmt.AllowDBNull = false
                Me.columnReinvestUnit.AllowDBNull = false
                Me.columnWTHTaxUnit.AllowDBNull = false
                Me.columnUnitSplitFactor.AllowDBNull = false
                ' Status is limited to 5 characters, while its description allows 100.
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 5
                Me.columnStatusDesc.AllowDBNull = false
                Me.columnStatusDesc.MaxLength = 100
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewaaDORDAVIOFundIncomeDistEventRow() As aaDORDAVIOFundIncomeDistEventRow
                ' NewRow builds a row with this table's schema through NewRowFromBuilder. The row
                ' stays detached until it is added to Rows, and only then are the null and unique
                ' rules checked.
                Return CType(Me.NewRow,aaDORDAVIOFundIncomeDistEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base DataTable calls this factory whenever it creates a row, whether from
                ' NewRow, loading or merging. That guarantees every row is the typed class, which
                ' the CType casts elsewhere in this class depend on.
                Return New aaDORDAVIOFundIncomeDistEventRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type to create correctly typed row arrays, for example
                ' when selecting rows.
                Return GetType(aaDORDAVIOFundIncomeDistEventRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Calling the base first lets handlers attached to the plain RowChanged event run
                ' before the typed event fires. The typed event then receives the same row cast to
                ' the typed row class, along with the same action.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowChanged(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is committed. An exception thrown by a
                ' handler, whether untyped or typed, stops the change, so validation can be placed
                ' in either handler.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowChanging(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row's state becomes Deleted. Reading the row's current
                ' column values at that point throws, so handlers must ask for the Original
                ' version.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowDeleted(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row is still readable, so this is the last point at
                ' which its current values can be inspected.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOFundIncomeDistEventRowDeleting(Me, New aaDORDAVIOFundIncomeDistEventRowChangeEvent(CType(e.Row,aaDORDAVIOFundIncomeDistEventRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFundIncomeDistEventRow(ByVal row As aaDORDAVIOFundIncomeDistEventRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted. A data
                ' adapter update will therefore not send a delete for it, whereas row.Delete keeps
                ' the row as Deleted so the deletion can be saved.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type describes this table for XML serialization as a
                ' wrapper around the DataSet schema plus diffgram content. It does not list the
                ' individual columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenUp instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' This wildcard admits any number of elements, from zero up, in the XML Schema
                ' namespace. Decimal.MaxValue stands in for an unbounded maximum because MaxOccurs
                ' is a Decimal.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard accepts elements from the DataSet diffgram namespace, which
                ' carries row data and row states. MinOccurs 1 with the default MaxOccurs means
                ' exactly one such element.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tie the serialized table to the DataSet's namespace and
                ' to this table's type name, so a reader can map it back to the right typed class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFundIncomeDistEventDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to the caller's schema set at most once per
                ' identical copy. This keeps repeated calls, one per serialized table, from
                ' registering duplicate schemas for the same namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set has nothing for this target namespace, comparison is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1. Each schema already in the
                        ' set under the same namespace is then written into s2 for a byte
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate, so bytes from a
                            ' previous, longer schema cannot remain at the end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first avoids a byte scan when sizes differ. For
                            ' example, lengths of 4,812 and 4,790 go straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                Loop
                                ' Reaching the end of s1 means the stored schema is taken as
                                ' identical. The type is returned without adding another copy, and
                                ' the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                        Loop
                    Finally
                        ' Finally runs on the early Return as well as on exceptions, so both
                        ' memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when no stored schema matched or none existed for the
                ' namespace. Adding the schema then makes its types resolvable for the attributes
                ' and wildcards above.
                xs.Add(dsSchema)
                Return type
            End Function
            
        End Class
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Partial Class pBoAAAUPricingTrnGetUmbrellaNAVDataTable
            Inherits System.Data.TypedTableBase(Of pBoAAAUPricingTrnGetUmbrellaNAVRow)
            
            ''' <summary>
            ''' These fields hold the second table's columns, which come in pairs: a base figure and
            ''' a matching Pool figure, plus UnitRatio. They are read by the column accessor
            ''' properties below.
            ''' </summary>
            Private columnNAV As System.Data.DataColumn
            
            Private columnNAVCrCn As System.Data.DataColumn
            
            Private columnCrAdj As System.Data.DataColumn
            
            Private columnCnAdj As System.Data.DataColumn
            
            Private columnReInvAdj As System.Data.DataColumn
            
            Private columnIOPCRCNFXAdj As System.Data.DataColumn
            
            Private columnNAVPool As System.Data.DataColumn
            
            Private columnNAVCrCnPool As System.Data.DataColumn
            
            Private columnCrAdjPool As System.Data.DataColumn
            
            Private columnCnAdjPool As System.Data.DataColumn
            
            Private columnReInvAdjPool As System.Data.DataColumn
            
            Private columnIOPCRCNFXAdjPool As System.Data.DataColumn
            
            Private columnUnitRatio As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor gives a standalone table with a fixed name.
                ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
                ' applied as one initialization step.
                MyBase.New
                Me.TableName = "pBoAAAUPricingTrnGetUmbrellaNAV"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' This constructor copies settings from an existing table but creates no columns
                ' itself.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting them from
                ' whatever DataSet it joins. Because the source's DataSet is read here, a source
                ' table with no DataSet causes a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names rather than by reference, so two
                ' equal cultures held in different objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they are not
                ' inherited from a DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then binds the column fields to those rebuilt columns by name, so the accessors
                ' work on a deserialized table.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As System.Data.DataColumn
                Get
                    ' Each column accessor returns the stored field without a lookup. It gives
                    ' Nothing if called before the columns are initialized or bound.
                    Return Me.columnNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVCrCnColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAVCrCn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CrAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CnAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCnAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ReInvAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnReInvAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IOPCRCNFXAdjColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIOPCRCNFXAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVPoolColumn() As System.Data.DataColumn
                Get
                    ' The Pool accessors expose the second column of each base/Pool pair. Writing
                    ' code against the wrong one of a pair compiles fine, because every accessor
                    ' returns a plain DataColumn.
                    Return Me.columnNAVPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVCrCnPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAVCrCnPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CrAdjPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrAdjPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CnAdjPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCnAdjPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ReInvAdjPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnReInvAdjPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property IOPCRCNFXAdjPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIOPCRCNFXAdjPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitRatioColumn() As System.Data.DataColumn
                Get
                    ' UnitRatio has no Pool counterpart; it is the only unpaired column in this
                    ' table.
                    Return Me.columnUnitRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count mirrors Rows.Count. The Browsable(false) attribute keeps it out of
                    ' designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnGetUmbrellaNAVRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows indexer. The cast
                    ' succeeds because rows are created as the typed row class.
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnGetUmbrellaNAVRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Changing and Deleting are the before-events, where a throwing handler can stop the
            ''' operation. Changed and Deleted fire afterwards, and all four pass the typed row and
            ''' the action taken.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowChanging As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowChanged As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowDeleting As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
            
            ''' <summary>
            ''' Deleted fires after the row is marked Deleted, so handlers can read only the
            ''' Original version of its values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnGetUmbrellaNAVRowDeleted As pBoAAAUPricingTrnGetUmbrellaNAVRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
