Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RAMEclGenerateDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RAMEclGenerateRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RAMEclGenerateRowDeleted As sp_RAMEclGenerateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
            Me.Rows.Add(row)
        End Sub
        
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
            Dim rowsp_RAMEclGenerateRow As sp_RAMEclGenerateRow = CType(Me.NewRow,sp_RAMEclGenerateRow)
            Dim columnValuesArray() As Object = New Object() {facilitycode, isin, stockcode, origindate, originexposure, effectiveinterestrate, currentexposure, collateraltypeid, collateralvalue, lgdoveride, creditstage, manualrating, manualratingagency, maturitydate, expyr1, expyr2, expyr3, expyr4, expyr5, expyr6, expyr7, expyr8, expyr9, expyr10, expyr11, expyr12, expyr13, expyr14, expyr15, expyr16, expyr17, expyr18, expyr19, expyr20, expyr21, expyr22, expyr23, expyr24, expyr25, expyr26, expyr27, expyr28, expyr29, expyr30}
            rowsp_RAMEclGenerateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_RAMEclGenerateRow)
            Return rowsp_RAMEclGenerateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_RAMEclGenerateDataTable = CType(MyBase.Clone,sp_RAMEclGenerateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_RAMEclGenerateDataTable()
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_RAMEclGenerateRow() As sp_RAMEclGenerateRow
            Return CType(Me.NewRow,sp_RAMEclGenerateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_RAMEclGenerateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_RAMEclGenerateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_RAMEclGenerateRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_RAMEclGenerateRowChanged(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RAMEclGenerateRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RAMEclGenerateRowChanging(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_RAMEclGenerateRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_RAMEclGenerateRowDeleted(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_RAMEclGenerateRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_RAMEclGenerateRowDeleting(Me, New sp_RAMEclGenerateRowChangeEvent(CType(e.Row,sp_RAMEclGenerateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_RAMEclGenerateRow(ByVal row As sp_RAMEclGenerateRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProBndBo = New DsProBndBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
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
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodBndValuationCheckingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_EodBndValuationChecking As sp_EodBndValuationCheckingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodBndValuationChecking = CType(Me.Table,sp_EodBndValuationCheckingDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGenerateShadowPortfolioRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGenerateShadowPortfolio As pGenerateShadowPortfolioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGenerateShadowPortfolio = CType(Me.Table,pGenerateShadowPortfolioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReverseRepoBondDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableReverseRepoBondData As ReverseRepoBondDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReverseRepoBondData = CType(Me.Table,ReverseRepoBondDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableReverseRepoBondData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoBondData.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoBondData.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'ReverseRepoBondData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoBondData.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoBondData.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoBondData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sendFreezeUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sendFreezeUnit' in table 'ReverseRepoBondData' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketPrice() As Double
            Get
                Return CType(Me(Me.tableReverseRepoBondData.MarketPriceColumn),Double)
            End Get
            Set
                Me(Me.tableReverseRepoBondData.MarketPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
