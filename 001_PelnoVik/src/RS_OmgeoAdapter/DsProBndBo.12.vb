' Defines the typed table nested in DsProBndBo that holds 44 string columns: fourteen named fields
' (facilitycode through maturitydate) followed by expyr1 to expyr30. InitClass creates the columns
' in a fixed order, caps each at 50 characters and keeps each one in a field. InitVars points
' those fields at the columns again by name when a table is copied through Clone.
' NewRowFromBuilder makes every NewRow call return a sp_RAMEclGenerateRow, so the casts in the
' add, new-row and event methods hold. The four row-event overrides pass DataTable notifications
' on as typed events. GetTypedTableSchema builds an XML schema type for the table and adds the
' DsProBndBo schema to a schema set if that set does not already hold an identical copy.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RAMEclGenerateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RAMEclGenerateRow)
            
            ''' <summary>
            ''' Adds a row that already exists but is not yet attached, usually one from
            ''' Newsp_RAMEclGenerateRow that the caller has filled in. DataRowCollection.Add throws
            ''' if the row belongs to another table or is already in this one. A successful add
            ''' raises the Changing and Changed overrides below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call from 44 strings. The argument order
            ''' must match the column order set in InitClass, because the values are assigned by
            ''' position and not by name. Reordering the columns in InitClass without reordering
            ''' these parameters would put values into the wrong columns silently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow calls NewRowFromBuilder below, so the object is a sp_RAMEclGenerateRow
                ' and this cast cannot fail. The row starts detached, so filling it does not yet
                ' raise any table events.
                Dim rowsp_RAMEclGenerateRow As sp_RAMEclGenerateRow = CType(Me.NewRow,sp_RAMEclGenerateRow)
                ' Position k in this array goes to column k. For example, facilitycode goes to
                ' column 0, maturitydate to column 13, expyr1 to column 14 and expyr30 to column
                ' 43, for 44 values in all.
                Dim columnValuesArray() As Object = New Object() {facilitycode, isin, stockcode, origindate, originexposure, effectiveinterestrate, currentexposure, collateraltypeid, collateralvalue, lgdoveride, creditstage, manualrating, manualratingagency, maturitydate, expyr1, expyr2, expyr3, expyr4, expyr5, expyr6, expyr7, expyr8, expyr9, expyr10, expyr11, expyr12, expyr13, expyr14, expyr15, expyr16, expyr17, expyr18, expyr19, expyr20, expyr21, expyr22, expyr23, expyr24, expyr25, expyr26, expyr27, expyr28, expyr29, expyr30}
                ' Assigning ItemArray applies each column's rules to every value. A string longer
                ' than the 50-character MaxLength fails here, before the row is added, so the
                ' table stays unchanged when that happens. A Nothing entry leaves that column at
                ' its default value.
                rowsp_RAMEclGenerateRow.ItemArray = columnValuesArray
                ' Attaching the row here raises RowChanging and then RowChanged, which the
                ' overrides below turn into the typed events.
                Me.Rows.Add(rowsp_RAMEclGenerateRow)
                ' The same row object that was added is returned, so the caller can keep changing
                ' it.
                Return rowsp_RAMEclGenerateRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance made by CreateInstance. It gets
            ''' this subclass back, but that copy's column fields still point at nothing or at the
            ''' source table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast works only because CreateInstance returns sp_RAMEclGenerateDataTable.
                ' If CreateInstance returned the base type, this line would throw.
                Dim cln As sp_RAMEclGenerateDataTable = CType(MyBase.Clone,sp_RAMEclGenerateDataTable)
                ' Without this step, the clone's typed column fields would not refer to the
                ' clone's own columns. Code that reads them would then get Nothing or the wrong
                ' table's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a blank table of the same kind, for example
            ''' during Clone or Copy. Returning the subclass keeps typed rows and typed events in
            ''' the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RAMEclGenerateDataTable()
            End Function
            
            ''' <summary>
            ''' Points each cached column field at the column of the same name already in Columns.
            ''' It does not create anything. If a name is not in the collection, the indexer returns
            ''' Nothing, so that field becomes Nothing and later uses of it fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnfacilitycode = Me.Columns("facilitycode")
                Me.columnisin = Me.Columns("isin")
                Me.columnstockcode = Me.Columns("stockcode")
                Me.columnorigindate = Me.Columns("origindate")
                Me.columnoriginexposure = Me.Columns("originexposure")
                Me.columneffectiveinterestrate = Me.Columns("effectiveinterestrate")
                Me.columncurrentexposure = Me.Columns("currentexposure")
                Me.columncollateraltypeid = Me.Columns("collateraltypeid")
                Me.columncollateralvalue = Me.Columns("collateralvalue")
                Me.columnlgdoveride = Me.Columns("lgdoveride")
                Me.columncreditstage = Me.Columns("creditstage")
                Me.columnmanualrating = Me.Columns("manualrating")
                Me.columnmanualratingagency = Me.Columns("manualratingagency")
                Me.columnmaturitydate = Me.Columns("maturitydate")
                Me.columnexpyr1 = Me.Columns("expyr1")
                Me.columnexpyr2 = Me.Columns("expyr2")
                Me.columnexpyr3 = Me.Columns("expyr3")
                Me.columnexpyr4 = Me.Columns("expyr4")
                Me.columnexpyr5 = Me.Columns("expyr5")
                Me.columnexpyr6 = Me.Columns("expyr6")
                Me.columnexpyr7 = Me.Columns("expyr7")
                Me.columnexpyr8 = Me.Columns("expyr8")
                Me.columnexpyr9 = Me.Columns("expyr9")
                Me.columnexpyr10 = Me.Columns("expyr10")
                Me.columnexpyr11 = Me.Columns("expyr11")
                Me.columnexpyr12 = Me.Columns("expyr12")
                Me.columnexpyr13 = Me.Columns("expyr13")
                Me.columnexpyr14 = Me.Columns("expyr14")
                Me.columnexpyr15 = Me.Columns("expyr15")
                Me.columnexpyr16 = Me.Columns("expyr16")
                Me.columnexpyr17 = Me.Columns("expyr17")
                Me.columnexpyr18 = Me.Columns("expyr18")
                Me.columnexpyr19 = Me.Columns("expyr19")
                Me.columnexpyr20 = Me.Columns("expyr20")
                Me.columnexpyr21 = Me.Columns("expyr21")
                Me.columnexpyr22 = Me.Columns("expyr22")
                Me.columnexpyr23 = Me.Columns("expyr23")
                Me.columnexpyr24 = Me.Columns("expyr24")
                Me.columnexpyr25 = Me.Columns("expyr25")
                Me.columnexpyr26 = Me.Columns("expyr26")
                Me.columnexpyr27 = Me.Columns("expyr27")
                Me.columnexpyr28 = Me.Columns("expyr28")
                Me.columnexpyr29 = Me.Columns("expyr29")
                Me.columnexpyr30 = Me.Columns("expyr30")
            End Sub
            
            ''' <summary>
            ''' Creates the table's columns and fixes their order, which is the order ItemArray and
            ''' the 44-argument add method depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is a String with no expression, mapped to an XML element. Because
                ' every column, including the date, rate, exposure and expyr ones, is text, any
                ' numeric or date reading is left to the code that uses the table.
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
                ' MaxLength is checked whenever a value is written to a string column. A
                ' 51-character value throws, while 50 characters are accepted. The same limit of
                ' 50 applies to all 44 columns.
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
            ''' Typed wrapper over NewRow. The row it returns is detached and is not in Rows until
            ''' it is passed to Addsp_RAMEclGenerateRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RAMEclGenerateRow() As sp_RAMEclGenerateRow
                Return CType(Me.NewRow,sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every new row. That is what makes NewRow and row loading
            ''' create sp_RAMEclGenerateRow objects instead of plain DataRow objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RAMEclGenerateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class this table uses, in line with NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change is committed. The base call comes first so that ordinary
            ''' DataTable RowChanged handlers run before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when someone is subscribed, so no event-args
                ' object is created otherwise. The cast of e.Row holds because every row in this
                ' table comes from NewRowFromBuilder.
                If (Not (Me.sp_RAMEclGenerateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowChanged(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. If a handler of the typed Changing event throws,
            ''' the exception goes back to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RAMEclGenerateRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowChanging(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. The row's current values can no longer be
            ''' read, so handlers should use its original version if they need the data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RAMEclGenerateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowDeleted(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion while the row's values are still readable, so it suits
            ''' handlers that must inspect the row first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RAMEclGenerateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowDeleting(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection completely, unlike DataRow.Delete, which only
            ''' marks it deleted. A removed row leaves no deleted-row record behind for later change
            ''' processing. The row must belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML schema export uses for this table, and makes sure
            ''' the owning DsProBndBo schema is in the set xs. Calling it again with the same set
            ''' does not add duplicate identical schemas.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type has no fixed element list. It is a sequence of open wildcards plus two
                ' fixed attributes that identify the table.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is created only to read its Namespace and its serializable schema.
                ' Nothing is stored in it.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard accepts from zero to an unbounded number of elements in the
                ' XML Schema namespace, which lets an inline schema appear.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace. Its
                ' MaxOccurs stays at the default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so a
                ' consumer reading the schema can tell which typed table it describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RAMEclGenerateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The set is checked only when it already holds schemas for the same target
                ' namespace. Otherwise the code falls through and adds the dataset schema
                ' directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and then compared byte for
                        ' byte against each schema in the set that shares its namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written. Without this,
                            ' candidates would be appended to one another and the lengths would
                            ' never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Serialized forms of different lengths cannot be identical, so the
                            ' byte loop is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step until a byte differs or s1 runs
                                ' out. For example, with two 300-byte schemas that differ at byte
                                ' 120, reading stops with s1.Position at 121, so the test below
                                ' fails. If all 300 bytes match, the position reaches 300.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a complete byte match counts as already present. In that
                                ' case the type is returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return on a match and any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no byte-identical schema was
                ' found. A different schema that shares the target namespace does not stop the
                ' dataset schema from being added alongside it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
