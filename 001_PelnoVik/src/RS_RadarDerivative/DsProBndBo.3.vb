' Holds a strongly typed DataTable nested in the DsProBndBo DataSet, whose rows carry 44 text
' columns: 14 named fields such as facilitycode, isin and creditstage, then expyr1 to expyr30.
' InitClass builds the columns in a fixed order, and the positional Add overload depends on that
' order. InitVars rebinds the typed column fields by name whenever the table is copied, as Clone
' does. The row event overrides turn each base DataTable notification into a matching typed event
' after the base handling. GetTypedTableSchema describes the table for XML schema consumers and
' registers the DataSet's schema in the caller's XmlSchemaSet at most once per identical schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RAMEclGenerateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RAMEclGenerateRow)
            
            ''' <summary>
            ''' The four typed events (Changing, Changed, Deleting, Deleted) are raised only from
            ''' the matching On* overrides below. Each fires after the base DataTable has raised its
            ''' own untyped event, so a handler of the untyped event always runs first.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanging As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanged As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleting As sp_RAMEclGenerateRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleted As sp_RAMEclGenerateRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists, normally one made by Newsp_RAMEclGenerateRow.
            ''' DataRowCollection.Add throws if the row belongs to another table or is already in
            ''' this one, so a row cannot be added twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. Every argument is a String, and the
            ''' arguments must come in the same order as the columns created in InitClass. Swapping
            ''' two arguments compiles fine but puts the values in the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_RAMEclGenerateRow(ByVal facilitycode As String, ByVal isin As String, ByVal stockcode As String, ByVal origindate As String, ByVal originexposure As String, ByVal effectiveinterestrate As String, ByVal currentexposure As String, ByVal collateraltypeid As String, ByVal collateralvalue As String, ByVal lgdoveride As String, ByVal creditstage As String, ByVal manualrating As String, ByVal manualratingagency As String, ByVal maturitydate As String, ByVal expyr1 As String, ByVal expyr2 As String, ByVal expyr3 As String, ByVal expyr4 As String, ByVal expyr5 As String, ByVal expyr6 As String, ByVal expyr7 As String, ByVal expyr8 As String, ByVal expyr9 As String, ByVal expyr10 As String, ByVal expyr11 As String, ByVal expyr12 As String, ByVal expyr13 As String, ByVal expyr14 As String, ByVal expyr15 As String, ByVal expyr16 As String, ByVal expyr17 As String, ByVal expyr18 As String, ByVal expyr19 As String, ByVal expyr20 As String, ByVal expyr21 As String, ByVal expyr22 As String, ByVal expyr23 As String, ByVal expyr24 As String, ByVal expyr25 As String, ByVal expyr26 As String, ByVal expyr27 As String, ByVal expyr28 As String, ByVal expyr29 As String, ByVal expyr30 As String) As sp_RAMEclGenerateRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds. The row stays detached until Rows.Add, and no row events fire before
                ' that.
                Dim rowsp_RAMEclGenerateRow As sp_RAMEclGenerateRow = CType(Me.NewRow,sp_RAMEclGenerateRow)
                ' Positions map directly onto the column order. Index 0 is facilitycode, index 13
                ' is maturitydate, index 14 is expyr1 and index 43 is expyr30, giving 44 values
                ' for 44 columns.
                Dim columnValuesArray() As Object = New Object() {facilitycode, isin, stockcode, origindate, originexposure, effectiveinterestrate, currentexposure, collateraltypeid, collateralvalue, lgdoveride, creditstage, manualrating, manualratingagency, maturitydate, expyr1, expyr2, expyr3, expyr4, expyr5, expyr6, expyr7, expyr8, expyr9, expyr10, expyr11, expyr12, expyr13, expyr14, expyr15, expyr16, expyr17, expyr18, expyr19, expyr20, expyr21, expyr22, expyr23, expyr24, expyr25, expyr26, expyr27, expyr28, expyr29, expyr30}
                ' Setting ItemArray checks each value against its column, so any string longer
                ' than the 50-character MaxLength makes this assignment throw before the row is
                ' added. A Nothing entry counts as no value given, and that column keeps its
                ' default.
                rowsp_RAMEclGenerateRow.ItemArray = columnValuesArray
                ' Rows.Add raises RowChanging and RowChanged with the Add action, so typed-event
                ' handlers see the row already filled in. An exception from a Changing handler
                ' stops the add, and the caller then gets no row back.
                Me.Rows.Add(rowsp_RAMEclGenerateRow)
                Return rowsp_RAMEclGenerateRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure, meaning columns and constraints but not rows,
            ''' through CreateInstance. InitVars is needed afterwards because the copy's typed
            ''' column fields must point at the copy's own DataColumn objects, not at this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_RAMEclGenerateDataTable = CType(MyBase.Clone,sp_RAMEclGenerateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it copies the table. Returning this subtype is
            ''' what lets the CType cast in Clone succeed, and a plain DataTable here would make
            ''' that cast fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RAMEclGenerateDataTable()
            End Function
            
            ''' <summary>
            ''' Reassigns every typed column field by looking up the column name in the existing
            ''' Columns collection, without creating any columns. The string indexer of
            ''' DataColumnCollection returns Nothing for an unknown name. So if a copied schema
            ''' lacks one of these columns, its field becomes Nothing and only code that later uses
            ''' that field fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The names used here must match those given in InitClass exactly, or the lookup
                ' finds nothing.
                Me.columnfacilitycode = MyBase.Columns("facilitycode")
                Me.columnisin = MyBase.Columns("isin")
                Me.columnstockcode = MyBase.Columns("stockcode")
                Me.columnorigindate = MyBase.Columns("origindate")
                Me.columnoriginexposure = MyBase.Columns("originexposure")
                Me.columneffectiveinterestrate = MyBase.Columns("effectiveinterestrate")
                Me.columncurrentexposure = MyBase.Columns("currentexposure")
                Me.columncollateraltypeid = MyBase.Columns("collateraltypeid")
                Me.columncollateralvalue = MyBase.Columns("collateralvalue")
                Me.columnlgdoveride = MyBase.Columns("lgdoveride")
                Me.columncreditstage = MyBase.Columns("creditstage")
                Me.columnmanualrating = MyBase.Columns("manualrating")
                Me.columnmanualratingagency = MyBase.Columns("manualratingagency")
                Me.columnmaturitydate = MyBase.Columns("maturitydate")
                Me.columnexpyr1 = MyBase.Columns("expyr1")
                Me.columnexpyr2 = MyBase.Columns("expyr2")
                Me.columnexpyr3 = MyBase.Columns("expyr3")
                Me.columnexpyr4 = MyBase.Columns("expyr4")
                Me.columnexpyr5 = MyBase.Columns("expyr5")
                Me.columnexpyr6 = MyBase.Columns("expyr6")
                Me.columnexpyr7 = MyBase.Columns("expyr7")
                Me.columnexpyr8 = MyBase.Columns("expyr8")
                Me.columnexpyr9 = MyBase.Columns("expyr9")
                Me.columnexpyr10 = MyBase.Columns("expyr10")
                Me.columnexpyr11 = MyBase.Columns("expyr11")
                Me.columnexpyr12 = MyBase.Columns("expyr12")
                Me.columnexpyr13 = MyBase.Columns("expyr13")
                Me.columnexpyr14 = MyBase.Columns("expyr14")
                Me.columnexpyr15 = MyBase.Columns("expyr15")
                Me.columnexpyr16 = MyBase.Columns("expyr16")
                Me.columnexpyr17 = MyBase.Columns("expyr17")
                Me.columnexpyr18 = MyBase.Columns("expyr18")
                Me.columnexpyr19 = MyBase.Columns("expyr19")
                Me.columnexpyr20 = MyBase.Columns("expyr20")
                Me.columnexpyr21 = MyBase.Columns("expyr21")
                Me.columnexpyr22 = MyBase.Columns("expyr22")
                Me.columnexpyr23 = MyBase.Columns("expyr23")
                Me.columnexpyr24 = MyBase.Columns("expyr24")
                Me.columnexpyr25 = MyBase.Columns("expyr25")
                Me.columnexpyr26 = MyBase.Columns("expyr26")
                Me.columnexpyr27 = MyBase.Columns("expyr27")
                Me.columnexpyr28 = MyBase.Columns("expyr28")
                Me.columnexpyr29 = MyBase.Columns("expyr29")
                Me.columnexpyr30 = MyBase.Columns("expyr30")
            End Sub
            
            ''' <summary>
            ''' Creates all 44 columns and adds them in order. That order fixes the ItemArray
            ''' positions that the positional Add overload relies on. Each column is a stored String
            ''' with no expression, and MappingType.Element writes it as a child element when the
            ''' table is serialized to XML.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnfacilitycode = New Global.System.Data.DataColumn("facilitycode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfacilitycode)
                Me.columnisin = New Global.System.Data.DataColumn("isin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnisin)
                Me.columnstockcode = New Global.System.Data.DataColumn("stockcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstockcode)
                Me.columnorigindate = New Global.System.Data.DataColumn("origindate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnorigindate)
                Me.columnoriginexposure = New Global.System.Data.DataColumn("originexposure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoriginexposure)
                Me.columneffectiveinterestrate = New Global.System.Data.DataColumn("effectiveinterestrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columneffectiveinterestrate)
                Me.columncurrentexposure = New Global.System.Data.DataColumn("currentexposure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrentexposure)
                Me.columncollateraltypeid = New Global.System.Data.DataColumn("collateraltypeid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncollateraltypeid)
                Me.columncollateralvalue = New Global.System.Data.DataColumn("collateralvalue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncollateralvalue)
                Me.columnlgdoveride = New Global.System.Data.DataColumn("lgdoveride", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnlgdoveride)
                Me.columncreditstage = New Global.System.Data.DataColumn("creditstage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreditstage)
                Me.columnmanualrating = New Global.System.Data.DataColumn("manualrating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmanualrating)
                Me.columnmanualratingagency = New Global.System.Data.DataColumn("manualratingagency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmanualratingagency)
                Me.columnmaturitydate = New Global.System.Data.DataColumn("maturitydate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmaturitydate)
                ' The thirty expyr columns follow the fourteen named ones, so expyr n sits at
                ' ItemArray index 13 + n. For example, expyr1 is at 14 and expyr30 is at 43.
                Me.columnexpyr1 = New Global.System.Data.DataColumn("expyr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr1)
                Me.columnexpyr2 = New Global.System.Data.DataColumn("expyr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr2)
                Me.columnexpyr3 = New Global.System.Data.DataColumn("expyr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr3)
                Me.columnexpyr4 = New Global.System.Data.DataColumn("expyr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr4)
                Me.columnexpyr5 = New Global.System.Data.DataColumn("expyr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr5)
                Me.columnexpyr6 = New Global.System.Data.DataColumn("expyr6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr6)
                Me.columnexpyr7 = New Global.System.Data.DataColumn("expyr7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr7)
                Me.columnexpyr8 = New Global.System.Data.DataColumn("expyr8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr8)
                Me.columnexpyr9 = New Global.System.Data.DataColumn("expyr9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr9)
                Me.columnexpyr10 = New Global.System.Data.DataColumn("expyr10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr10)
                Me.columnexpyr11 = New Global.System.Data.DataColumn("expyr11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr11)
                Me.columnexpyr12 = New Global.System.Data.DataColumn("expyr12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr12)
                Me.columnexpyr13 = New Global.System.Data.DataColumn("expyr13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr13)
                Me.columnexpyr14 = New Global.System.Data.DataColumn("expyr14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr14)
                Me.columnexpyr15 = New Global.System.Data.DataColumn("expyr15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr15)
                Me.columnexpyr16 = New Global.System.Data.DataColumn("expyr16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr16)
                Me.columnexpyr17 = New Global.System.Data.DataColumn("expyr17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr17)
                Me.columnexpyr18 = New Global.System.Data.DataColumn("expyr18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr18)
                Me.columnexpyr19 = New Global.System.Data.DataColumn("expyr19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr19)
                Me.columnexpyr20 = New Global.System.Data.DataColumn("expyr20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr20)
                Me.columnexpyr21 = New Global.System.Data.DataColumn("expyr21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr21)
                Me.columnexpyr22 = New Global.System.Data.DataColumn("expyr22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr22)
                Me.columnexpyr23 = New Global.System.Data.DataColumn("expyr23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr23)
                Me.columnexpyr24 = New Global.System.Data.DataColumn("expyr24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr24)
                Me.columnexpyr25 = New Global.System.Data.DataColumn("expyr25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr25)
                Me.columnexpyr26 = New Global.System.Data.DataColumn("expyr26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr26)
                Me.columnexpyr27 = New Global.System.Data.DataColumn("expyr27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr27)
                Me.columnexpyr28 = New Global.System.Data.DataColumn("expyr28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr28)
                Me.columnexpyr29 = New Global.System.Data.DataColumn("expyr29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr29)
                Me.columnexpyr30 = New Global.System.Data.DataColumn("expyr30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr30)
                ' Every column is limited to 50 characters. MaxLength is enforced when a value is
                ' set, so values such as origindate, effectiveinterestrate and the expyr columns
                ' are stored as text up to that length and are not parsed or converted.
                Me.columnfacilitycode.MaxLength = 50
                Me.columnisin.MaxLength = 50
                Me.columnstockcode.MaxLength = 50
                Me.columnorigindate.MaxLength = 50
                Me.columnoriginexposure.MaxLength = 50
                Me.columneffectiveinterestrate.MaxLength = 50
                Me.columncurrentexposure.MaxLength = 50
                Me.columncollateraltypeid.MaxLength = 50
                Me.columncollateralvalue.MaxLength = 50
                Me.columnlgdoveride.MaxLength = 50
                Me.columncreditstage.MaxLength = 50
                Me.columnmanualrating.MaxLength = 50
                Me.columnmanualratingagency.MaxLength = 50
                Me.columnmaturitydate.MaxLength = 50
                Me.columnexpyr1.MaxLength = 50
                Me.columnexpyr2.MaxLength = 50
                Me.columnexpyr3.MaxLength = 50
                Me.columnexpyr4.MaxLength = 50
                Me.columnexpyr5.MaxLength = 50
                Me.columnexpyr6.MaxLength = 50
                Me.columnexpyr7.MaxLength = 50
                Me.columnexpyr8.MaxLength = 50
                Me.columnexpyr9.MaxLength = 50
                Me.columnexpyr10.MaxLength = 50
                Me.columnexpyr11.MaxLength = 50
                Me.columnexpyr12.MaxLength = 50
                Me.columnexpyr13.MaxLength = 50
                Me.columnexpyr14.MaxLength = 50
                Me.columnexpyr15.MaxLength = 50
                Me.columnexpyr16.MaxLength = 50
                Me.columnexpyr17.MaxLength = 50
                Me.columnexpyr18.MaxLength = 50
                Me.columnexpyr19.MaxLength = 50
                Me.columnexpyr20.MaxLength = 50
                Me.columnexpyr21.MaxLength = 50
                Me.columnexpyr22.MaxLength = 50
                Me.columnexpyr23.MaxLength = 50
                Me.columnexpyr24.MaxLength = 50
                Me.columnexpyr25.MaxLength = 50
                Me.columnexpyr26.MaxLength = 50
                Me.columnexpyr27.MaxLength = 50
                Me.columnexpyr28.MaxLength = 50
                Me.columnexpyr29.MaxLength = 50
                Me.columnexpyr30.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row holding column defaults, without adding it. The caller fills
            ''' it in and then passes it to Addsp_RAMEclGenerateRow. Until then it is not in Rows
            ''' and raises no table events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_RAMEclGenerateRow() As sp_RAMEclGenerateRow
                Return CType(Me.NewRow,sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, so every row the table creates is an
            ''' sp_RAMEclGenerateRow. This is what makes the CType casts in the event overrides
            ''' hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RAMEclGenerateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, so base operations that create
            ''' typed row arrays use sp_RAMEclGenerateRow instead of plain DataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' MyBase.OnRowChanged runs first so the untyped RowChanged event goes out before the
            ''' typed one. The event argument wraps the same row instance together with the action,
            ''' such as Add or Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_RAMEclGenerateRowChanged(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. An exception thrown by a handler of either the
            ''' untyped or the typed Changing event propagates to the code making the change and
            ''' stops it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_RAMEclGenerateRowChanging(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row's state is Deleted. Handlers that read the row's
            ''' current column values get DeletedRowInaccessibleException, so they must read the
            ''' Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_RAMEclGenerateRowDeleted(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its values, so it is the last point where handlers
            ''' can read current values before the delete completes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_RAMEclGenerateRowDeleting(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, unlike DataRow.Delete. The row
            ''' is not kept in a Deleted state, so a later update pass over this table does not see
            ''' it as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds an XML schema complex type that describes this table as lax content: an
            ''' optional inline XML Schema followed by one diffgram element. As a side effect, it
            ''' ensures the DataSet's own schema is in xs, adding it only when no byte-identical
            ''' schema with the same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProBndBo instance is created only to read its Namespace and serializable
                ' schema. It is never filled or returned.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero to unlimited elements from the XML Schema
                ' namespace, which is where an inline schema would appear. Lax processing
                ' validates those elements only if their definitions are known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one element from the DataSet diffgram namespace.
                ' Its MaxOccurs is left at the default of 1, so exactly one diffgram element is
                ' allowed.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Two fixed-value attributes record the DataSet namespace and the table type name.
                ' A reader of the schema can then tell which typed table the content belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RAMEclGenerateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is what gets registered in xs. The byte comparison that
                ' follows only runs when xs already holds some schema with the same target
                ' namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two memory streams are used. s1 holds this DataSet's schema written once,
                    ' and s2 is reused for each candidate schema already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema in xs under that target namespace. Returning on the
                        ' first equal one stops the DataSet schema from being added a second time.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer previous
                            ' candidate from remaining after a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter. For example, a
                            ' 4,000-byte s1 and a 3,980-byte candidate skip the byte loop
                            ' entirely, and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream in step and stops either when s1
                                ' reaches its end or when the two bytes read differ. For example,
                                ' a difference at offset 10 leaves s1.Position at 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the method
                                ' returns the type without touching xs. Any other position moves
                                ' the outer loop on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop and any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace, or when no candidate
                ' matched. The DataSet schema is added here and then the type is returned, so
                ' repeated calls with an equal schema already present leave xs unchanged.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
