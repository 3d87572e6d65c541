Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexAttributionWrkDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBizDate = New Global.System.Data.DataColumn("BizDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBizDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundVal = New Global.System.Data.DataColumn("FundVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundVal)
            Me.columnEquityVal = New Global.System.Data.DataColumn("EquityVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityVal)
            Me.columnCashVal = New Global.System.Data.DataColumn("CashVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashVal)
            Me.columnBondVal = New Global.System.Data.DataColumn("BondVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBondVal)
            Me.columnLiquid = New Global.System.Data.DataColumn("Liquid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquid)
            Me.columnFundPL = New Global.System.Data.DataColumn("FundPL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPL)
            Me.columnFundReturn = New Global.System.Data.DataColumn("FundReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundReturn)
            Me.columnMgrFee = New Global.System.Data.DataColumn("MgrFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgrFee)
            Me.columnOtherExp = New Global.System.Data.DataColumn("OtherExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherExp)
            Me.columnNetRtn = New Global.System.Data.DataColumn("NetRtn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetRtn)
            Me.columnForeignInv = New Global.System.Data.DataColumn("ForeignInv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignInv)
            Me.columnForeignPL = New Global.System.Data.DataColumn("ForeignPL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignPL)
            Me.columnFXGains = New Global.System.Data.DataColumn("FXGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXGains)
            Me.columnWeightCash = New Global.System.Data.DataColumn("WeightCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightCash)
            Me.columnWeightBond = New Global.System.Data.DataColumn("WeightBond", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightBond)
            Me.columnWeight0 = New Global.System.Data.DataColumn("Weight0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight0)
            Me.columnWeight1 = New Global.System.Data.DataColumn("Weight1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight1)
            Me.columnWeight2 = New Global.System.Data.DataColumn("Weight2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight2)
            Me.columnWeight3 = New Global.System.Data.DataColumn("Weight3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight3)
            Me.columnWeight4 = New Global.System.Data.DataColumn("Weight4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight4)
            Me.columnWeight5 = New Global.System.Data.DataColumn("Weight5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight5)
            Me.columnWeight6 = New Global.System.Data.DataColumn("Weight6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight6)
            Me.columnWeight7 = New Global.System.Data.DataColumn("Weight7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight7)
            Me.columnWeight8 = New Global.System.Data.DataColumn("Weight8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight8)
            Me.columnWeight9 = New Global.System.Data.DataColumn("Weight9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight9)
            Me.columnWeight10 = New Global.System.Data.DataColumn("Weight10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight10)
            Me.columnWeight11 = New Global.System.Data.DataColumn("Weight11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight11)
            Me.columnWeight12 = New Global.System.Data.DataColumn("Weight12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight12)
            Me.columnWeight13 = New Global.System.Data.DataColumn("Weight13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight13)
            Me.columnWeight14 = New Global.System.Data.DataColumn("Weight14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight14)
            Me.columnWeight15 = New Global.System.Data.DataColumn("Weight15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight15)
            Me.columnWeight16 = New Global.System.Data.DataColumn("Weight16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight16)
            Me.columnWeight17 = New Global.System.Data.DataColumn("Weight17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight17)
            Me.columnWeight18 = New Global.System.Data.DataColumn("Weight18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight18)
            Me.columnWeight19 = New Global.System.Data.DataColumn("Weight19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight19)
            Me.columnWeight20 = New Global.System.Data.DataColumn("Weight20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight20)
            Me.columnWeight21 = New Global.System.Data.DataColumn("Weight21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight21)
            Me.columnWeight22 = New Global.System.Data.DataColumn("Weight22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight22)
            Me.columnWeight23 = New Global.System.Data.DataColumn("Weight23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight23)
            Me.columnWeight24 = New Global.System.Data.DataColumn("Weight24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight24)
            Me.columnWeight25 = New Global.System.Data.DataColumn("Weight25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight25)
            Me.columnWeight26 = New Global.System.Data.DataColumn("Weight26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight26)
            Me.columnWeight27 = New Global.System.Data.DataColumn("Weight27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight27)
            Me.columnWeight28 = New Global.System.Data.DataColumn("Weight28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight28)
            Me.columnWeight29 = New Global.System.Data.DataColumn("Weight29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight29)
            Me.columnWeight30 = New Global.System.Data.DataColumn("Weight30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight30)
            Me.columnReturnCash = New Global.System.Data.DataColumn("ReturnCash", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnCash)
            Me.columnReturnBond = New Global.System.Data.DataColumn("ReturnBond", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnBond)
            Me.columnReturn0 = New Global.System.Data.DataColumn("Return0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn0)
            Me.columnReturn1 = New Global.System.Data.DataColumn("Return1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn1)
            Me.columnReturn2 = New Global.System.Data.DataColumn("Return2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn2)
            Me.columnReturn3 = New Global.System.Data.DataColumn("Return3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn3)
            Me.columnReturn4 = New Global.System.Data.DataColumn("Return4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn4)
            Me.columnReturn5 = New Global.System.Data.DataColumn("Return5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn5)
            Me.columnReturn6 = New Global.System.Data.DataColumn("Return6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn6)
            Me.columnReturn7 = New Global.System.Data.DataColumn("Return7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn7)
            Me.columnReturn8 = New Global.System.Data.DataColumn("Return8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn8)
            Me.columnReturn9 = New Global.System.Data.DataColumn("Return9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn9)
            Me.columnReturn10 = New Global.System.Data.DataColumn("Return10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn10)
            Me.columnReturn11 = New Global.System.Data.DataColumn("Return11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn11)
            Me.columnReturn12 = New Global.System.Data.DataColumn("Return12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn12)
            Me.columnReturn13 = New Global.System.Data.DataColumn("Return13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn13)
            Me.columnReturn14 = New Global.System.Data.DataColumn("Return14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn14)
            Me.columnReturn15 = New Global.System.Data.DataColumn("Return15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn15)
            Me.columnReturn16 = New Global.System.Data.DataColumn("Return16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn16)
            Me.columnReturn17 = New Global.System.Data.DataColumn("Return17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn17)
            Me.columnReturn18 = New Global.System.Data.DataColumn("Return18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn18)
            Me.columnReturn19 = New Global.System.Data.DataColumn("Return19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn19)
            Me.columnReturn20 = New Global.System.Data.DataColumn("Return20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn20)
            Me.columnReturn21 = New Global.System.Data.DataColumn("Return21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn21)
            Me.columnReturn22 = New Global.System.Data.DataColumn("Return22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn22)
            Me.columnReturn23 = New Global.System.Data.DataColumn("Return23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn23)
            Me.columnReturn24 = New Global.System.Data.DataColumn("Return24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn24)
            Me.columnReturn25 = New Global.System.Data.DataColumn("Return25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn25)
            Me.columnReturn26 = New Global.System.Data.DataColumn("Return26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn26)
            Me.columnReturn27 = New Global.System.Data.DataColumn("Return27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn27)
            Me.columnReturn28 = New Global.System.Data.DataColumn("Return28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn28)
            Me.columnReturn29 = New Global.System.Data.DataColumn("Return29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn29)
            Me.columnReturn30 = New Global.System.Data.DataColumn("Return30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn30)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBizDate, Me.columnqFundCode}, true))
            Me.columnBizDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 19
            Me.columnFundVal.AllowDBNull = false
            Me.columnEquityVal.AllowDBNull = false
            Me.columnCashVal.AllowDBNull = false
            Me.columnBondVal.AllowDBNull = false
            Me.columnLiquid.AllowDBNull = false
            Me.columnFundPL.AllowDBNull = false
            Me.columnFundReturn.AllowDBNull = false
            Me.columnMgrFee.AllowDBNull = false
            Me.columnOtherExp.AllowDBNull = false
            Me.columnNetRtn.AllowDBNull = false
            Me.columnForeignInv.AllowDBNull = false
            Me.columnForeignPL.AllowDBNull = false
            Me.columnFXGains.AllowDBNull = false
            Me.columnWeightCash.AllowDBNull = false
            Me.columnWeightBond.AllowDBNull = false
            Me.columnWeight0.AllowDBNull = false
            Me.columnWeight1.AllowDBNull = false
            Me.columnWeight2.AllowDBNull = false
            Me.columnWeight3.AllowDBNull = false
            Me.columnWeight4.AllowDBNull = false
            Me.columnWeight5.AllowDBNull = false
            Me.columnWeight6.AllowDBNull = false
            Me.columnWeight7.AllowDBNull = false
            Me.columnWeight8.AllowDBNull = false
            Me.columnWeight9.AllowDBNull = false
            Me.columnWeight10.AllowDBNull = false
            Me.columnWeight11.AllowDBNull = false
            Me.columnWeight12.AllowDBNull = false
            Me.columnWeight13.AllowDBNull = false
            Me.columnWeight14.AllowDBNull = false
            Me.columnWeight15.AllowDBNull = false
            Me.columnWeight16.AllowDBNull = false
            Me.columnWeight17.AllowDBNull = false
            Me.columnWeight18.AllowDBNull = false
            Me.columnWeight19.AllowDBNull = false
            Me.columnWeight20.AllowDBNull = false
            Me.columnWeight21.AllowDBNull = false
            Me.columnWeight22.AllowDBNull = false
            Me.columnWeight23.AllowDBNull = false
            Me.columnWeight24.AllowDBNull = false
            Me.columnWeight25.AllowDBNull = false
            Me.columnWeight26.AllowDBNull = false
            Me.columnWeight27.AllowDBNull = false
            Me.columnWeight28.AllowDBNull = false
            Me.columnWeight29.AllowDBNull = false
            Me.columnWeight30.AllowDBNull = false
            Me.columnReturnCash.AllowDBNull = false
            Me.columnReturnBond.AllowDBNull = false
            Me.columnReturn0.AllowDBNull = false
            Me.columnReturn1.AllowDBNull = false
            Me.columnReturn2.AllowDBNull = false
            Me.columnReturn3.AllowDBNull = false
            Me.columnReturn4.AllowDBNull = false
            Me.columnReturn5.AllowDBNull = false
            Me.columnReturn6.AllowDBNull = false
            Me.columnReturn7.AllowDBNull = false
            Me.columnReturn8.AllowDBNull = false
            Me.columnReturn9.AllowDBNull = false
            Me.columnReturn10.AllowDBNull = false
            Me.columnReturn11.AllowDBNull = false
            Me.columnReturn12.AllowDBNull = false
            Me.columnReturn13.AllowDBNull = false
            Me.columnReturn14.AllowDBNull = false
            Me.columnReturn15.AllowDBNull = false
            Me.columnReturn16.AllowDBNull = false
            Me.columnReturn17.AllowDBNull = false
            Me.columnReturn18.AllowDBNull = false
            Me.columnReturn19.AllowDBNull = false
            Me.columnReturn20.AllowDBNull = false
            Me.columnReturn21.AllowDBNull = false
            Me.columnReturn22.AllowDBNull = false
            Me.columnReturn23.AllowDBNull = false
            Me.columnReturn24.AllowDBNull = false
            Me.columnReturn25.AllowDBNull = false
            Me.columnReturn26.AllowDBNull = false
            Me.columnReturn27.AllowDBNull = false
            Me.columnReturn28.AllowDBNull = false
            Me.columnReturn29.AllowDBNull = false
            Me.columnReturn30.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLorvoVexAttributionWrkRow() As LorvoVexAttributionWrkRow
            Return CType(Me.NewRow,LorvoVexAttributionWrkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LorvoVexAttributionWrkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexAttributionWrkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LorvoVexAttributionWrkRowChanged(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LorvoVexAttributionWrkRowChanging(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LorvoVexAttributionWrkRowDeleted(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LorvoVexAttributionWrkRowDeleting(Me, New LorvoVexAttributionWrkRowChangeEvent(CType(e.Row,LorvoVexAttributionWrkRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLorvoVexAttributionWrkRow(ByVal row As LorvoVexAttributionWrkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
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
            attribute2.FixedValue = "LorvoVexAttributionWrkDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetTotFVByFundDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetTotFVByFundRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnTotFaceValue As Global.System.Data.DataColumn
        
        Private columnTotCostFC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetTotFVByFund"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetTotFVByFundRow
            Get
                Return CType(Me.Rows(index),pGetTotFVByFundRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanging As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowChanged As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleting As pGetTotFVByFundRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pGetTotFVByFundRowDeleted As pGetTotFVByFundRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
