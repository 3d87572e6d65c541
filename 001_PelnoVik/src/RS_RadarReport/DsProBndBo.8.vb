' Defines a typed table inside the DsProBndBo DataSet that holds result rows as 44 string columns:
' 14 descriptive fields followed by expyr1 to expyr30. Rows come from NewRow, which the table
' overrides to build sp_RAMEclGenerateRow objects, so the typed create, add and remove helpers can
' cast without checks. InitClass creates the columns and their 50-character limit. InitVars
' rebinds the column fields by name, which Clone relies on. The four row events re-raise the base
' DataTable notifications as typed events. GetTypedTableSchema describes the table for XML
' serialization and registers the owning DataSet's schema in the caller's schema set at most once
' per matching content.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RAMEclGenerateDataTable
            Inherits TypedTableBase(Of sp_RAMEclGenerateRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row of this table is committed,
            ''' carrying the row cast to its typed class and the DataRowAction; the other three
            ''' events follow the same pattern for Changed, Deleting and Deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanging As sp_RAMEclGenerateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowChanged As sp_RAMEclGenerateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleting As sp_RAMEclGenerateRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RAMEclGenerateRowDeleted As sp_RAMEclGenerateRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, usually from Newsp_RAMEclGenerateRow. Adding a
            ''' row that belongs to another table, or one already in this table, is rejected by
            ''' DataRowCollection.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. Every value is a String because every
            ''' column is typed System.String, so dates, exposures and rates must arrive as text.
            ''' With Option Strict Off, a numeric argument is converted to text implicitly at the
            ''' call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RAMEclGenerateRow( _
                        ByVal facilitycode As String,  _
                        ByVal isin As String,  _
                        ByVal stockcode As String,  _
                        ByVal origindate As String,  _
                        ByVal originexposure As String,  _
                        ByVal effectiveinterestrate As String,  _
                        ByVal currentexposure As String,  _
                        ByVal collateraltypeid As String,  _
                        ByVal collateralvalue As String,  _
                        ByVal lgdoveride As String,  _
                        ByVal creditstage As String,  _
                        ByVal manualrating As String,  _
                        ByVal manualratingagency As String,  _
                        ByVal maturitydate As String,  _
                        ByVal expyr1 As String,  _
                        ByVal expyr2 As String,  _
                        ByVal expyr3 As String,  _
                        ByVal expyr4 As String,  _
                        ByVal expyr5 As String,  _
                        ByVal expyr6 As String,  _
                        ByVal expyr7 As String,  _
                        ByVal expyr8 As String,  _
                        ByVal expyr9 As String,  _
                        ByVal expyr10 As String,  _
                        ByVal expyr11 As String,  _
                        ByVal expyr12 As String,  _
                        ByVal expyr13 As String,  _
                        ByVal expyr14 As String,  _
                        ByVal expyr15 As String,  _
                        ByVal expyr16 As String,  _
                        ByVal expyr17 As String,  _
                        ByVal expyr18 As String,  _
                        ByVal expyr19 As String,  _
                        ByVal expyr20 As String,  _
                        ByVal expyr21 As String,  _
                        ByVal expyr22 As String,  _
                        ByVal expyr23 As String,  _
                        ByVal expyr24 As String,  _
                        ByVal expyr25 As String,  _
                        ByVal expyr26 As String,  _
                        ByVal expyr27 As String,  _
                        ByVal expyr28 As String,  _
                        ByVal expyr29 As String,  _
                        ByVal expyr30 As String) As sp_RAMEclGenerateRow
                ' NewRow returns this table's row class because NewRowFromBuilder is overridden
                ' below, so this CType cannot fail for rows created here. The row is detached
                ' until Rows.Add runs.
                Dim rowsp_RAMEclGenerateRow As sp_RAMEclGenerateRow = CType(Me.NewRow,sp_RAMEclGenerateRow)
                ' Array order must match the column order created in InitClass, since ItemArray
                ' assigns by position. For example, facilitycode lands at index 0, maturitydate at
                ' 13, expyr1 at 14 and expyr30 at 43, for 44 values in total. Reordering the
                ' parameters or the columns would silently put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {facilitycode, isin, stockcode, origindate, originexposure, effectiveinterestrate, currentexposure, collateraltypeid, collateralvalue, lgdoveride, creditstage, manualrating, manualratingagency, maturitydate, expyr1, expyr2, expyr3, expyr4, expyr5, expyr6, expyr7, expyr8, expyr9, expyr10, expyr11, expyr12, expyr13, expyr14, expyr15, expyr16, expyr17, expyr18, expyr19, expyr20, expyr21, expyr22, expyr23, expyr24, expyr25, expyr26, expyr27, expyr28, expyr29, expyr30}
                ' Each value is checked against its column during assignment, so a string longer
                ' than 50 characters is rejected here, before the row reaches the table.
                rowsp_RAMEclGenerateRow.ItemArray = columnValuesArray
                ' Adding raises OnRowChanging and OnRowChanged with action Add, so the typed
                ' Changing and Changed events fire before this method returns.
                Me.Rows.Add(rowsp_RAMEclGenerateRow)
                Return rowsp_RAMEclGenerateRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base clone copies the schema into a new instance produced by CreateInstance,
                ' but it does not set this class's column fields. InitVars rebinds them by name so
                ' the typed row accessors on the copy refer to the copy's own columns.
                Dim cln As sp_RAMEclGenerateDataTable = CType(MyBase.Clone,sp_RAMEclGenerateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the DataTable base whenever it needs an empty table of the same type,
                ' as in Clone, so the copy is a sp_RAMEclGenerateDataTable rather than a plain
                ' DataTable.
                Return New sp_RAMEclGenerateDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in the existing Columns collection instead of
                ' creating it. A name that is not present gives Nothing for that field, so the
                ' names here must stay identical to those used in InitClass.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates and adds the columns in the order the row-building overload depends on:
                ' the 14 descriptive columns first, then expyr1 through expyr30. Each column is a
                ' String mapped as an XML element, with no default expression.
                Me.columnfacilitycode = New DataColumn("facilitycode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfacilitycode)
                Me.columnisin = New DataColumn("isin", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnisin)
                Me.columnstockcode = New DataColumn("stockcode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstockcode)
                Me.columnorigindate = New DataColumn("origindate", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnorigindate)
                Me.columnoriginexposure = New DataColumn("originexposure", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnoriginexposure)
                Me.columneffectiveinterestrate = New DataColumn("effectiveinterestrate", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columneffectiveinterestrate)
                Me.columncurrentexposure = New DataColumn("currentexposure", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrentexposure)
                Me.columncollateraltypeid = New DataColumn("collateraltypeid", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncollateraltypeid)
                Me.columncollateralvalue = New DataColumn("collateralvalue", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncollateralvalue)
                Me.columnlgdoveride = New DataColumn("lgdoveride", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnlgdoveride)
                Me.columncreditstage = New DataColumn("creditstage", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreditstage)
                Me.columnmanualrating = New DataColumn("manualrating", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmanualrating)
                Me.columnmanualratingagency = New DataColumn("manualratingagency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmanualratingagency)
                Me.columnmaturitydate = New DataColumn("maturitydate", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmaturitydate)
                ' The 30 expyr columns repeat the same pattern with only the number changing;
                ' expyr1 becomes index 14 and expyr30 index 43 in ItemArray.
                Me.columnexpyr1 = New DataColumn("expyr1", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr1)
                Me.columnexpyr2 = New DataColumn("expyr2", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr2)
                Me.columnexpyr3 = New DataColumn("expyr3", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr3)
                Me.columnexpyr4 = New DataColumn("expyr4", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr4)
                Me.columnexpyr5 = New DataColumn("expyr5", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr5)
                Me.columnexpyr6 = New DataColumn("expyr6", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr6)
                Me.columnexpyr7 = New DataColumn("expyr7", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr7)
                Me.columnexpyr8 = New DataColumn("expyr8", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr8)
                Me.columnexpyr9 = New DataColumn("expyr9", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr9)
                Me.columnexpyr10 = New DataColumn("expyr10", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr10)
                Me.columnexpyr11 = New DataColumn("expyr11", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr11)
                Me.columnexpyr12 = New DataColumn("expyr12", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr12)
                Me.columnexpyr13 = New DataColumn("expyr13", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr13)
                Me.columnexpyr14 = New DataColumn("expyr14", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr14)
                Me.columnexpyr15 = New DataColumn("expyr15", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr15)
                Me.columnexpyr16 = New DataColumn("expyr16", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr16)
                Me.columnexpyr17 = New DataColumn("expyr17", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr17)
                Me.columnexpyr18 = New DataColumn("expyr18", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr18)
                Me.columnexpyr19 = New DataColumn("expyr19", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr19)
                Me.columnexpyr20 = New DataColumn("expyr20", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr20)
                Me.columnexpyr21 = New DataColumn("expyr21", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr21)
                Me.columnexpyr22 = New DataColumn("expyr22", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr22)
                Me.columnexpyr23 = New DataColumn("expyr23", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr23)
                Me.columnexpyr24 = New DataColumn("expyr24", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr24)
                Me.columnexpyr25 = New DataColumn("expyr25", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr25)
                Me.columnexpyr26 = New DataColumn("expyr26", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr26)
                Me.columnexpyr27 = New DataColumn("expyr27", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr27)
                Me.columnexpyr28 = New DataColumn("expyr28", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr28)
                Me.columnexpyr29 = New DataColumn("expyr29", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr29)
                Me.columnexpyr30 = New DataColumn("expyr30", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnexpyr30)
                ' Every column gets the same limit of 50 characters. Assigning a longer string to
                ' any column raises an error at assignment time, whether through the typed
                ' overload, ItemArray or the indexer.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RAMEclGenerateRow() As sp_RAMEclGenerateRow
                ' Returns a detached row with this table's schema. The caller fills it and then
                ' passes it to Addsp_RAMEclGenerateRow, or it never appears in Rows.
                Return CType(Me.NewRow,sp_RAMEclGenerateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the DataTable base from NewRow and during loading, and is the only
                ' place rows of this table are instantiated. This is why the casts in the Add
                ' overload and in the event handlers hold.
                Return New sp_RAMEclGenerateRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base which row class this table uses, so arrays and enumerations of
                ' rows are typed as sp_RAMEclGenerateRow.
                Return GetType(sp_RAMEclGenerateRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so the untyped RowChanged event and the DataSet's
                ' own bookkeeping happen before the typed event.
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing when no handler is attached. The typed
                ' event arguments are allocated only when someone is listening.
                If (Not (Me.sp_RAMEclGenerateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowChanged(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied. The untyped RowChanging handlers run first,
                ' then the typed Changing handlers, and an exception thrown by either aborts the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RAMEclGenerateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowChanging(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row has been marked deleted. The typed Deleted event gets the
                ' same row object, whose current values can no longer be read through normal
                ' accessors.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RAMEclGenerateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowDeleted(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before a row is deleted, with the base handlers first. A handler that
                ' throws stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RAMEclGenerateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowDeleting(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                ' Rows.Remove detaches the row outright rather than marking it Deleted, so no
                ' Deleted row state is left for an adapter to act on. The Deleting and Deleted
                ' notifications still fire through the overrides above.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the XML schema type that stands for this table when it is serialized on
                ' its own. The content is a sequence of wildcard elements, and the owning
                ' DataSet's full schema is added to the caller's set.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProBndBo is created only to read its Namespace and its serializable
                ' schema. Its data is not used.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace
                ' and validates them laxly, which leaves room for an inline schema ahead of the
                ' data.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace. MaxOccurs is left at its default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' A fixed namespace attribute ties the type to the DataSet's XML namespace, so a
                ' reader can match it to this DataSet's schema.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName attribute names the typed table class, which lets a
                ' consumer tell which table this element describes.
                attribute2.FixedValue = "sp_RAMEclGenerateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Without a schema already registered under the DataSet's target namespace, the
                ' set gets this schema added directly at the end.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the target namespace is already present, each registered schema under it is
                ' serialized and compared with this DataSet's schema before anything is added.
                ' Adding the same schema twice is avoided, while a different schema sharing the
                ' namespace still leads to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1. s1 stays fixed and is
                        ' rewound for each candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write. Without this, a second candidate would be appended after the
                            ' first and its length would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte scan. For example, a 1,200-byte s1
                            ' against a 1,180-byte candidate moves straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the end of s1 or at the first pair that differs. With equal
                                ' lengths, s2 cannot run out before s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as matching content. The
                                ' already-registered schema is kept, and the type returns without
                                ' calling xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit, including the early
                        ' Return inside the loop and any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched, or when the namespace was absent. The
                ' caller's set then holds the DataSet schema that the returned type's attributes
                ' refer to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
