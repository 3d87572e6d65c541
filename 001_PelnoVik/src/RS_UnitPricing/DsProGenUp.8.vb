' Defines part of the typed DataSet DsProGenUp: a table keyed by qValDate and qFundCode that holds
' Decimal amounts and two Double figures, plus the fields, constructors, column accessors and
' events of a second table, pBoAAAUPricingTrnSelectMultiClassUP. New rows come from NewRow, which
' goes through NewRowFromBuilder, so every row is the typed row class; they are filled through
' ItemArray in the column order set by InitClass. When a row is added to Rows, the key and
' non-null rules are checked. Row changes reach listeners through the overridden On* hooks, which
' raise typed events. After a clone or deserialization, InitVars must run again, and
' GetTypedTableSchema adds the DsProGenUp schema to an XmlSchemaSet unless a matching copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Runtime.Serialization

Namespace RS_UnitPricing


    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet

        Partial Public Class BoAAAUPricingTrnMCRExtDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnMCRExtRow)

            ''' <summary>
            ''' Adds a row that was built elsewhere, usually from NewBoAAAUPricingTrnMCRExtRow.
            ''' Rows.Add checks the row against the primary key on (qValDate, qFundCode) and against
            ''' the non-null columns. A duplicate key, a required column left as DBNull, or a row
            ''' that already belongs to a table makes the call throw, and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddBoAAAUPricingTrnMCRExtRow(ByVal row As BoAAAUPricingTrnMCRExtRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds, fills and adds a row in one call, and returns the attached row so the caller
            ''' can read or edit it. The parameters must be given in the same order as the columns
            ''' InitClass adds, because the values are copied by position, not by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddBoAAAUPricingTrnMCRExtRow(ByVal qValDate As Date, ByVal qFundCode As String, ByVal GAVBC As Decimal, ByVal NAVBC As Decimal, ByVal NAVBFBC As Decimal, ByVal TotGainsBC As Decimal, ByVal ClassNAVBC As Decimal, ByVal ClassNAVBFBC As Decimal, ByVal ClassGainsBC As Decimal, ByVal ClassCapFXAdjBC As Decimal, ByVal ClassNAVFC As Decimal, ByVal ClassNAVBFFC As Decimal, ByVal ClassGainsFC As Decimal, ByVal MngFeeBC As Decimal, ByVal TrusteeFeeBC As Decimal, ByVal LicenseFeeBC As Decimal, ByVal AUMCharges1BC As Decimal, ByVal AUMCharges2BC As Decimal, ByVal PerfFeeBC As Decimal, ByVal PerfFeeCBC As Decimal, ByVal MngRebateBC As Decimal, ByVal GSTMngFeeBC As Decimal, ByVal GSTTrusteeFeeBC As Decimal, ByVal GSTLicenseFeeBC As Decimal, ByVal GSTAUMCharges1BC As Decimal, ByVal GSTAUMCharges2BC As Decimal, ByVal GSTPerfFeeBC As Decimal, ByVal GSTPerfFeeCBC As Decimal, ByVal RoundingBC As Decimal, ByVal BFNAVMCR As Double, ByVal TNAVMCR As Double) As BoAAAUPricingTrnMCRExtRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for rows made by this table.
                Dim rowBoAAAUPricingTrnMCRExtRow As BoAAAUPricingTrnMCRExtRow = CType(Me.NewRow, BoAAAUPricingTrnMCRExtRow)
                ' The array has 31 entries, one per column, in the order of InitClass. For
                ' example, BFNAVMCR is index 29 and TNAVMCR is index 30, the last two columns,
                ' which are the Double ones. Reordering either list would put values in the wrong
                ' columns, or fail when a value cannot be converted to its column type.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, GAVBC, NAVBC, NAVBFBC, TotGainsBC, ClassNAVBC, ClassNAVBFBC, ClassGainsBC, ClassCapFXAdjBC, ClassNAVFC, ClassNAVBFFC, ClassGainsFC, MngFeeBC, TrusteeFeeBC, LicenseFeeBC, AUMCharges1BC, AUMCharges2BC, PerfFeeBC, PerfFeeCBC, MngRebateBC, GSTMngFeeBC, GSTTrusteeFeeBC, GSTLicenseFeeBC, GSTAUMCharges1BC, GSTAUMCharges2BC, GSTPerfFeeBC, GSTPerfFeeCBC, RoundingBC, BFNAVMCR, TNAVMCR}
                ' ItemArray writes every column in one step, so the row is never added with only
                ' some of its required values set.
                rowBoAAAUPricingTrnMCRExtRow.ItemArray = columnValuesArray
                ' This is where the duplicate-key and non-null checks run. If Add throws, the row
                ' stays detached and is not returned.
                Me.Rows.Add(rowBoAAAUPricingTrnMCRExtRow)
                Return rowBoAAAUPricingTrnMCRExtRow
            End Function

            ''' <summary>
            ''' Looks up a row by its primary key and returns Nothing when no row matches. The key
            ''' values must be given as date first, then fund code, matching the column order of
            ''' Constraint1. Whether fund codes that differ only in case count as the same follows
            ''' the table's CaseSensitive setting. The date is compared with its time, so midnight
            ''' and noon of the same day are different keys.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqValDateqFundCode(ByVal qValDate As Date, ByVal qFundCode As String) As BoAAAUPricingTrnMCRExtRow
                ' Rows.Find only works because InitClass marks Constraint1 as the primary key;
                ' without a primary key, Find throws.
                Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode}),BoAAAUPricingTrnMCRExtRow)
            End Function

            ''' <summary>
            ''' Returns a copy of this table's schema without its rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure into a new instance made by CreateInstance,
                ' so the result is this typed table class.
                Dim cln As BoAAAUPricingTrnMCRExtDataTable = CType(MyBase.Clone,BoAAAUPricingTrnMCRExtDataTable)
                ' InitVars looks up the column fields by name in the clone's own Columns. The
                ' typed column accessors of the clone then refer to its columns and not to this
                ' table's.
                cln.InitVars
                Return cln
            End Function

            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, for
            ''' example during Clone. Returning the typed class keeps typed access on copies.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoAAAUPricingTrnMCRExtDataTable()
            End Function

            ''' <summary>
            ''' Points each column field at the existing column of the same name. It is used after
            ''' Clone and after the table is rebuilt from serialized data, when the columns exist
            ''' but the fields have not been set. A name that is not in Columns leaves its field as
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so renaming a column in InitClass without
                ' changing the name here leaves the matching field Nothing.
                Me.columnqValDate = MyBase.Columns("qValDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnGAVBC = MyBase.Columns("GAVBC")
                Me.columnNAVBC = MyBase.Columns("NAVBC")
                Me.columnNAVBFBC = MyBase.Columns("NAVBFBC")
                Me.columnTotGainsBC = MyBase.Columns("TotGainsBC")
                Me.columnClassNAVBC = MyBase.Columns("ClassNAVBC")
                Me.columnClassNAVBFBC = MyBase.Columns("ClassNAVBFBC")
                Me.columnClassGainsBC = MyBase.Columns("ClassGainsBC")
                Me.columnClassCapFXAdjBC = MyBase.Columns("ClassCapFXAdjBC")
                Me.columnClassNAVFC = MyBase.Columns("ClassNAVFC")
                Me.columnClassNAVBFFC = MyBase.Columns("ClassNAVBFFC")
                Me.columnClassGainsFC = MyBase.Columns("ClassGainsFC")
                Me.columnMngFeeBC = MyBase.Columns("MngFeeBC")
                Me.columnTrusteeFeeBC = MyBase.Columns("TrusteeFeeBC")
                Me.columnLicenseFeeBC = MyBase.Columns("LicenseFeeBC")
                Me.columnAUMCharges1BC = MyBase.Columns("AUMCharges1BC")
                Me.columnAUMCharges2BC = MyBase.Columns("AUMCharges2BC")
                Me.columnPerfFeeBC = MyBase.Columns("PerfFeeBC")
                Me.columnPerfFeeCBC = MyBase.Columns("PerfFeeCBC")
                Me.columnMngRebateBC = MyBase.Columns("MngRebateBC")
                Me.columnGSTMngFeeBC = MyBase.Columns("GSTMngFeeBC")
                Me.columnGSTTrusteeFeeBC = MyBase.Columns("GSTTrusteeFeeBC")
                Me.columnGSTLicenseFeeBC = MyBase.Columns("GSTLicenseFeeBC")
                Me.columnGSTAUMCharges1BC = MyBase.Columns("GSTAUMCharges1BC")
                Me.columnGSTAUMCharges2BC = MyBase.Columns("GSTAUMCharges2BC")
                Me.columnGSTPerfFeeBC = MyBase.Columns("GSTPerfFeeBC")
                Me.columnGSTPerfFeeCBC = MyBase.Columns("GSTPerfFeeCBC")
                Me.columnRoundingBC = MyBase.Columns("RoundingBC")
                Me.columnBFNAVMCR = MyBase.Columns("BFNAVMCR")
                Me.columnTNAVMCR = MyBase.Columns("TNAVMCR")
            End Sub

            ''' <summary>
            ''' Creates all 31 columns, the primary key and the per-column rules. The order in which
            ''' columns are added fixes their ordinal positions, and the ItemArray copy in
            ''' AddBoAAAUPricingTrnMCRExtRow relies on those positions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column appear as a child element, not an
                ' attribute, when the table is written as XML.
                Me.columnqValDate = New Global.System.Data.DataColumn("qValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqValDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnGAVBC = New Global.System.Data.DataColumn("GAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGAVBC)
                Me.columnNAVBC = New Global.System.Data.DataColumn("NAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBC)
                Me.columnNAVBFBC = New Global.System.Data.DataColumn("NAVBFBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVBFBC)
                Me.columnTotGainsBC = New Global.System.Data.DataColumn("TotGainsBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotGainsBC)
                Me.columnClassNAVBC = New Global.System.Data.DataColumn("ClassNAVBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassNAVBC)
                Me.columnClassNAVBFBC = New Global.System.Data.DataColumn("ClassNAVBFBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassNAVBFBC)
                Me.columnClassGainsBC = New Global.System.Data.DataColumn("ClassGainsBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassGainsBC)
                Me.columnClassCapFXAdjBC = New Global.System.Data.DataColumn("ClassCapFXAdjBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassCapFXAdjBC)
                Me.columnClassNAVFC = New Global.System.Data.DataColumn("ClassNAVFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassNAVFC)
                Me.columnClassNAVBFFC = New Global.System.Data.DataColumn("ClassNAVBFFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassNAVBFFC)
                Me.columnClassGainsFC = New Global.System.Data.DataColumn("ClassGainsFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassGainsFC)
                Me.columnMngFeeBC = New Global.System.Data.DataColumn("MngFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeBC)
                Me.columnTrusteeFeeBC = New Global.System.Data.DataColumn("TrusteeFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeBC)
                Me.columnLicenseFeeBC = New Global.System.Data.DataColumn("LicenseFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseFeeBC)
                Me.columnAUMCharges1BC = New Global.System.Data.DataColumn("AUMCharges1BC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges1BC)
                Me.columnAUMCharges2BC = New Global.System.Data.DataColumn("AUMCharges2BC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAUMCharges2BC)
                Me.columnPerfFeeBC = New Global.System.Data.DataColumn("PerfFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeBC)
                Me.columnPerfFeeCBC = New Global.System.Data.DataColumn("PerfFeeCBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeCBC)
                Me.columnMngRebateBC = New Global.System.Data.DataColumn("MngRebateBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebateBC)
                Me.columnGSTMngFeeBC = New Global.System.Data.DataColumn("GSTMngFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTMngFeeBC)
                Me.columnGSTTrusteeFeeBC = New Global.System.Data.DataColumn("GSTTrusteeFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTTrusteeFeeBC)
                Me.columnGSTLicenseFeeBC = New Global.System.Data.DataColumn("GSTLicenseFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTLicenseFeeBC)
                Me.columnGSTAUMCharges1BC = New Global.System.Data.DataColumn("GSTAUMCharges1BC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAUMCharges1BC)
                Me.columnGSTAUMCharges2BC = New Global.System.Data.DataColumn("GSTAUMCharges2BC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAUMCharges2BC)
                Me.columnGSTPerfFeeBC = New Global.System.Data.DataColumn("GSTPerfFeeBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPerfFeeBC)
                Me.columnGSTPerfFeeCBC = New Global.System.Data.DataColumn("GSTPerfFeeCBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPerfFeeCBC)
                Me.columnRoundingBC = New Global.System.Data.DataColumn("RoundingBC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundingBC)
                ' BFNAVMCR and TNAVMCR are the only Double columns; every other amount column is
                ' Decimal, and the two typed Add parameters for them are Double as well.
                Me.columnBFNAVMCR = New Global.System.Data.DataColumn("BFNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFNAVMCR)
                Me.columnTNAVMCR = New Global.System.Data.DataColumn("TNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTNAVMCR)
                ' The final True makes this constraint the table's primary key. That is what
                ' allows Rows.Find, and it makes Rows.Add reject a second row with the same
                ' qValDate and qFundCode pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
                ' Every column is set to reject DBNull, so a row from NewRow must have all 31
                ' values set before it can be added.
                Me.columnqValDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Setting a qFundCode longer than 18 characters is rejected when it is assigned.
                ' For example, a 19-character code throws instead of being cut short.
                Me.columnqFundCode.MaxLength = 18
                Me.columnGAVBC.AllowDBNull = false
                Me.columnNAVBC.AllowDBNull = false
                Me.columnNAVBFBC.AllowDBNull = false
                Me.columnTotGainsBC.AllowDBNull = false
                Me.columnClassNAVBC.AllowDBNull = false
                Me.columnClassNAVBFBC.AllowDBNull = false
                Me.columnClassGainsBC.AllowDBNull = false
                Me.columnClassCapFXAdjBC.AllowDBNull = false
                Me.columnClassNAVFC.AllowDBNull = false
                Me.columnClassNAVBFFC.AllowDBNull = false
                Me.columnClassGainsFC.AllowDBNull = false
                Me.columnMngFeeBC.AllowDBNull = false
                Me.columnTrusteeFeeBC.AllowDBNull = false
                Me.columnLicenseFeeBC.AllowDBNull = false
                Me.columnAUMCharges1BC.AllowDBNull = false
                Me.columnAUMCharges2BC.AllowDBNull = false
                Me.columnPerfFeeBC.AllowDBNull = false
                Me.columnPerfFeeCBC.AllowDBNull = false
                Me.columnMngRebateBC.AllowDBNull = false
                Me.columnGSTMngFeeBC.AllowDBNull = false
                Me.columnGSTTrusteeFeeBC.AllowDBNull = false
                Me.columnGSTLicenseFeeBC.AllowDBNull = false
                Me.columnGSTAUMCharges1BC.AllowDBNull = false
                Me.columnGSTAUMCharges2BC.AllowDBNull = false
                Me.columnGSTPerfFeeBC.AllowDBNull = false
                Me.columnGSTPerfFeeCBC.AllowDBNull = false
                Me.columnRoundingBC.AllowDBNull = false
                Me.columnBFNAVMCR.AllowDBNull = false
                Me.columnTNAVMCR.AllowDBNull = false
            End Sub

            ''' <summary>
            ''' Returns a detached row with this table's columns. It is not part of Rows until it is
            ''' passed to AddBoAAAUPricingTrnMCRExtRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewBoAAAUPricingTrnMCRExtRow() As BoAAAUPricingTrnMCRExtRow
                ' The cast is safe for the same reason as in the typed Add: NewRowFromBuilder
                ' decides the row class.
                Return CType(Me.NewRow,BoAAAUPricingTrnMCRExtRow)
            End Function

            ''' <summary>
            ''' NewRow calls this factory, which is why every row the table creates is a
            ''' BoAAAUPricingTrnMCRExtRow and the casts elsewhere in this table hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAUPricingTrnMCRExtRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base class which row class to use when it builds typed row arrays for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAUPricingTrnMCRExtRow)
            End Function

            ''' <summary>
            ''' Calls the base handler first, so the plain DataTable RowChanged event fires before
            ''' the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Listeners to the typed event receive the row already cast, along with the same
                ' DataRowAction the base event carried.
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanged(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End Sub

            ''' <summary>
            ''' Raised before a change is committed. Calling the base handler first keeps the plain
            ''' RowChanging event ahead of the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanging(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End Sub

            ''' <summary>
            ''' Forwards a completed delete as a typed event, after the plain RowDeleted event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleted(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End Sub

            ''' <summary>
            ''' Forwards a delete that is about to happen, after the plain RowDeleting event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleting(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ''' Deleted. A data adapter update that runs later will not see it as a row to delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveBoAAAUPricingTrnMCRExtRow(ByVal row As BoAAAUPricingTrnMCRExtRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own. The
            ''' returned type is a sequence that allows any number of XML Schema elements followed
            ''' by one DiffGram element, and it fixes two attributes that name the DataSet namespace
            ''' and the table type. As a side effect, the DsProGenUp schema is added to xs unless a
            ''' matching schema is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenUp is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenUp = New DsProGenUp()
                ' This wildcard stands for the inline schema written ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 makes the inline schema optional.
                any1.MinOccurs = New Decimal(0)
                ' In the XmlSchema object model, Decimal.MaxValue for MaxOccurs means unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' This wildcard, in the DiffGram namespace, stands for the row data with its
                ' change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with no MaxOccurs set means the DiffGram element is expected exactly
                ' once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute carries the DataSet's namespace, so readers can
                ' match the type to the DataSet schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed tableTypeName attribute names the typed table class.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAUPricingTrnMCRExtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DsProGenUp schema is fetched because the table type is defined inside
                ' it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set has nothing under this target namespace, the comparison is skipped
                ' and the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams hold serialized schemas so they can be compared as bytes.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema already in xs under the same target namespace is checked
                        ' against this DataSet's schema.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each candidate removes bytes left over from a
                            ' previous, longer schema, so the length check compares only the
                            ' current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a match cheaply, before any bytes are
                            ' read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads both streams one byte at a time in step. The loop stops at
                                ' the first pair of bytes that differ or when s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 is treated as a match. The type is
                                ' returned without adding a second copy of the schema to xs.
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
                ' Only reached when no candidate matched, so the schema is added to xs once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)

            ''' <summary>
            ''' Backing fields for the column accessors below. Each stays Nothing until something
            ''' assigns a column to it.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn

            Private columnFundName As Global.System.Data.DataColumn

            Private columnUTFlag As Global.System.Data.DataColumn

            Private columnFundCycle As Global.System.Data.DataColumn

            Private columnqValDate As Global.System.Data.DataColumn

            Private columnLastValDate As Global.System.Data.DataColumn

            Private columnFrequency As Global.System.Data.DataColumn

            ''' <summary>
            ''' qFundCode1 is a separate column from qFundCode, with its own field and accessor; the
            ''' two must not be used for each other.
            ''' </summary>
            Private columnqFundCode1 As Global.System.Data.DataColumn

            Private columnqCurrencyCode As Global.System.Data.DataColumn

            Private columnBuyPrice As Global.System.Data.DataColumn

            Private columnPriceChange As Global.System.Data.DataColumn

            Private columnNAV As Global.System.Data.DataColumn

            Private columnUnitRatio As Global.System.Data.DataColumn

            Private columnCheckZero As Global.System.Data.DataColumn

            Private columnCheckBFTB As Global.System.Data.DataColumn

            Private columnCheckBS As Global.System.Data.DataColumn

            Private columnCheckTB As Global.System.Data.DataColumn

            Private columnCheckVal As Global.System.Data.DataColumn

            Private columnCheckZeroAll As Global.System.Data.DataColumn

            Private columnCloseFlag As Global.System.Data.DataColumn

            Private columnUPMultiClassType As Global.System.Data.DataColumn

            Private columnBaseFundCode As Global.System.Data.DataColumn

            Private columnBaseCurNAV As Global.System.Data.DataColumn

            Private columnTotalUnits As Global.System.Data.DataColumn

            Private columnPriceChgInPerc As Global.System.Data.DataColumn

            ''' <summary>
            ''' Creates an empty table with its fixed name and builds its structure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAUPricingTrnSelectMultiClassUP"
                ' BeginInit and EndInit bracket the setup, so the DataTable delays work such as
                ' constraint and expression checks until all columns are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies table-level settings from another table, but not its columns or rows. This
            ''' constructor reads table.DataSet, so the source table must belong to a DataSet, or
            ''' the call throws a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. A value that only repeats the DataSet's stays
                ' inherited here and keeps following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two Locale objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values
                ' are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Rebuilds the table from serialized data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars must follow the base call, because the base constructor is what
                ' rebuilds the columns from info.
                Me.InitVars
            End Sub

            ''' <summary>
            ''' Returns the stored column field, which is Nothing if it has not been set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCycle
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqValDate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastValDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValDate
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property

            ''' <summary>
            ''' Returns the qFundCode1 column, which is distinct from the column qFundCodeColumn
            ''' returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode1
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceChangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceChange
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitRatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitRatio
                End Get
            End Property

            ''' <summary>
            ''' The four row events share one handler delegate type. A single method can therefore
            ''' handle changing, changed, deleting and deleted, and tell them apart by the action it
            ''' receives.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnSelectMultiClassUPRowChanging As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnSelectMultiClassUPRowChanged As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnSelectMultiClassUPRowDeleting As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler

            ''' <summary>
            ''' Raised after a row of this table has been deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pBoAAAUPricingTrnSelectMultiClassUPRowDeleted As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler

        End Class

    End Class

End Namespace
