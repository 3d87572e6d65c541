' Defines the row table that holds sp_RAMEclGenerateRow records inside the DsProBndBo data set: 44
' string columns, each capped at 50 characters, plus typed ways to create, add and remove rows and
' typed change events. InitClass builds the columns in a fixed order. The 44-argument
' Addsp_RAMEclGenerateRow overload fills them by position in that same order, so the two must stay
' aligned. NewRowFromBuilder, GetRowType and CreateInstance make the base DataTable produce this
' typed table and its typed rows, which the casts in the add, clone and event methods rely on.
' GetTypedTableSchema publishes the table's XML schema and registers the data set schema in a
' caller's schema set at most once.
Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RAMEclGenerateDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RAMEclGenerateRow)
            
            
            
            
            
            ''' <summary>
            ''' Adds a row the caller has already built, usually one obtained from
            ''' Newsp_RAMEclGenerateRow and then filled in. Rows.Add rejects a row that belongs to a
            ''' different table or is already in a collection, so only a detached row created by
            ''' this table can be passed. Adding the row raises the typed Changing and Changed
            ''' events below with the Add action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call from 44 string values: 14 named fields
            ''' followed by expyr1 through expyr30. Every value is taken as a String because every
            ''' column is typed String. No parsing or conversion happens here, so a date or amount
            ''' is stored exactly as the text passed in. The row is returned so the caller can keep
            ''' a reference to the row now held in the table.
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
                ' NewRow goes through NewRowFromBuilder, so the object it returns is an
                ' sp_RAMEclGenerateRow and this cast succeeds. The row stays detached until the
                ' Rows.Add call further down.
                Dim rowsp_RAMEclGenerateRow As sp_RAMEclGenerateRow = CType(Me.NewRow,sp_RAMEclGenerateRow)
                ' ItemArray assigns values by column position, not by name. This array must
                ' therefore list the parameters in exactly the order InitClass adds the columns.
                ' For example, swapping isin and stockcode here would store each value silently in
                ' the other's column.
                Dim columnValuesArray() As Object = New Object() {facilitycode, isin, stockcode, origindate, originexposure, effectiveinterestrate, currentexposure, collateraltypeid, collateralvalue, lgdoveride, creditstage, manualrating, manualratingagency, maturitydate, expyr1, expyr2, expyr3, expyr4, expyr5, expyr6, expyr7, expyr8, expyr9, expyr10, expyr11, expyr12, expyr13, expyr14, expyr15, expyr16, expyr17, expyr18, expyr19, expyr20, expyr21, expyr22, expyr23, expyr24, expyr25, expyr26, expyr27, expyr28, expyr29, expyr30}
                ' Values are checked against each column's MaxLength of 50 when assigned. A
                ' 51-character facilitycode makes this line throw an ArgumentException. Because
                ' the row is still detached at that point, a failure leaves the table unchanged.
                rowsp_RAMEclGenerateRow.ItemArray = columnValuesArray
                ' Adding to Rows raises RowChanging and RowChanged with the Add action, so
                ' subscribers to the typed events see the new row only after all values are set.
                Me.Rows.Add(rowsp_RAMEclGenerateRow)
                Return rowsp_RAMEclGenerateRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure into a new typed table. The base Clone creates the new
            ''' instance through CreateInstance, which is why the cast to sp_RAMEclGenerateDataTable
            ''' holds. InitVars then rebinds the column fields to the clone's own columns, so the
            ''' clone's typed accessors read the clone's columns rather than the source table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_RAMEclGenerateDataTable = CType(MyBase.Clone,sp_RAMEclGenerateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning this class instead of a plain DataTable lets base operations such as Clone
            ''' produce a typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RAMEclGenerateDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name in the table's current
            ''' Columns collection. It must run whenever the columns were created by something other
            ''' than InitClass, as in Clone. If a name is absent, the lookup by name yields Nothing,
            ''' and that field is left Nothing with no error raised here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            ''' Creates the 44 String columns and adds them to the table in the order that
            ''' Addsp_RAMEclGenerateRow fills by position, then applies the length limits.
            ''' MappingType.Element makes each column appear as a child element when the data set is
            ''' written as XML. Moving, inserting or removing a column here requires the same change
            ''' to the Add overload's parameter list and value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A column created with Nothing as its expression holds stored values rather than
                ' computed ones.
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
                ' Every column is limited to 50 characters, and the limit is enforced when a value
                ' is set on a row. For example, a 50-character isin is accepted, while a
                ' 51-character one throws. The limits are set after all columns are added, but
                ' they still apply to every row added afterwards.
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
            ''' Returns a new, empty, detached row with this table's columns. It only joins the
            ''' table once passed to Addsp_RAMEclGenerateRow, so it can be filled and validated
            ''' first without raising table events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RAMEclGenerateRow() As sp_RAMEclGenerateRow
                Return CType(Me.NewRow,sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, so every row the table creates is an
            ''' sp_RAMEclGenerateRow. The casts in the add and event methods depend on that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RAMEclGenerateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, keeping its row handling consistent
            ''' with NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RAMEclGenerateRow)
            End Function
            
            ''' <summary>
            ''' Calls the base handler first, so plain RowChanged subscribers run before the typed
            ''' event. The typed event is raised only when at least one handler is attached, which
            ''' avoids building a sp_RAMEclGenerateRowChangeEvent for nobody. e.Action passes
            ''' through unchanged, so subscribers can tell an add from a change or commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RAMEclGenerateRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RAMEclGenerateRowChanged(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row change takes effect. The base handler runs first, then the typed
            ''' event with the same row and action. An exception thrown by a subscriber here
            ''' propagates out of the operation that triggered the change.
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
            ''' Raised after a row has been deleted. The base handler runs first, and the typed
            ''' event is raised only when someone subscribes.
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
            ''' Raised before a row is deleted, giving typed subscribers a chance to inspect the row
            ''' while its values are still readable. The base handler again runs first.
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
            ''' Takes the row out of the collection entirely through Rows.Remove, rather than
            ''' marking it deleted as the row's own Delete does. The row is therefore no longer
            ''' tracked as a pending deletion in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized on its
            ''' own. The type is a sequence of two wildcard elements plus two fixed attributes
            ''' naming the data set namespace and this table class. As a side effect it adds the
            ''' full DsProBndBo schema to xs, unless xs already holds a byte-for-byte identical
            ''' schema for the same target namespace. The returned type is the same object in both
            ''' cases.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set instance is created only to read its Namespace and serializable
                ' schema. It holds no data.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard admits elements from the XML Schema namespace zero or more
                ' times. Decimal.MaxValue is how an unbounded MaxOccurs is expressed here, and Lax
                ' processing validates only the elements whose schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the data set's namespace ties the table type to the
                ' DsProBndBo schema added to xs below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_RAMEclGenerateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only the data set schema's target namespace is used to find candidates in xs.
                ' The schema itself is written out as bytes for comparison.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has nothing under this target namespace, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the data set schema's bytes, written once. s2 is reused to hold
                    ' each candidate schema already in xs.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from lingering after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. Schemas of different sizes
                            ' cannot be identical, so the byte loop runs only for same-sized
                            ' candidates.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them positioned at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops when s1 is
                                ' exhausted or a pair differs. For example, with two 10-byte
                                ' streams differing at the third byte, the loop exits with
                                ' s1.Position at 3 rather than 10, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate matched, so the type
                                ' is returned without adding the schema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent, so the data set
                ' schema is registered before the table type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
