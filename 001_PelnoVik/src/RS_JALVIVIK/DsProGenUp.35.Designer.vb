Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnMCRExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnMCRExtRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAUPricingTrnMCRExtRow(ByVal row As BoAAAUPricingTrnMCRExtRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAUPricingTrnMCRExtRow( _
                    ByVal qValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal GAVBC As Decimal,  _
                    ByVal NAVBC As Decimal,  _
                    ByVal NAVBFBC As Decimal,  _
                    ByVal TotGainsBC As Decimal,  _
                    ByVal ClassNAVBC As Decimal,  _
                    ByVal ClassNAVBFBC As Decimal,  _
                    ByVal ClassGainsBC As Decimal,  _
                    ByVal ClassCapFXAdjBC As Decimal,  _
                    ByVal ClassNAVFC As Decimal,  _
                    ByVal ClassNAVBFFC As Decimal,  _
                    ByVal ClassGainsFC As Decimal,  _
                    ByVal MngFeeBC As Decimal,  _
                    ByVal TrusteeFeeBC As Decimal,  _
                    ByVal LicenseFeeBC As Decimal,  _
                    ByVal AUMCharges1BC As Decimal,  _
                    ByVal AUMCharges2BC As Decimal,  _
                    ByVal PerfFeeBC As Decimal,  _
                    ByVal PerfFeeCBC As Decimal,  _
                    ByVal MngRebateBC As Decimal,  _
                    ByVal GSTMngFeeBC As Decimal,  _
                    ByVal GSTTrusteeFeeBC As Decimal,  _
                    ByVal GSTLicenseFeeBC As Decimal,  _
                    ByVal GSTAUMCharges1BC As Decimal,  _
                    ByVal GSTAUMCharges2BC As Decimal,  _
                    ByVal GSTPerfFeeBC As Decimal,  _
                    ByVal GSTPerfFeeCBC As Decimal,  _
                    ByVal RoundingBC As Decimal,  _
                    ByVal BFNAVMCR As Double,  _
                    ByVal TNAVMCR As Double) As BoAAAUPricingTrnMCRExtRow
            Dim rowBoAAAUPricingTrnMCRExtRow As BoAAAUPricingTrnMCRExtRow = CType(Me.NewRow,BoAAAUPricingTrnMCRExtRow)
            Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, GAVBC, NAVBC, NAVBFBC, TotGainsBC, ClassNAVBC, ClassNAVBFBC, ClassGainsBC, ClassCapFXAdjBC, ClassNAVFC, ClassNAVBFFC, ClassGainsFC, MngFeeBC, TrusteeFeeBC, LicenseFeeBC, AUMCharges1BC, AUMCharges2BC, PerfFeeBC, PerfFeeCBC, MngRebateBC, GSTMngFeeBC, GSTTrusteeFeeBC, GSTLicenseFeeBC, GSTAUMCharges1BC, GSTAUMCharges2BC, GSTPerfFeeBC, GSTPerfFeeCBC, RoundingBC, BFNAVMCR, TNAVMCR}
            rowBoAAAUPricingTrnMCRExtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoAAAUPricingTrnMCRExtRow)
            Return rowBoAAAUPricingTrnMCRExtRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqValDateqFundCode(ByVal qValDate As Date, ByVal qFundCode As String) As BoAAAUPricingTrnMCRExtRow
            Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode}),BoAAAUPricingTrnMCRExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAAUPricingTrnMCRExtDataTable = CType(MyBase.Clone,BoAAAUPricingTrnMCRExtDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAAUPricingTrnMCRExtDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnBFNAVMCR = New Global.System.Data.DataColumn("BFNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFNAVMCR)
            Me.columnTNAVMCR = New Global.System.Data.DataColumn("TNAVMCR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNAVMCR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqValDate, Me.columnqFundCode}, true))
            Me.columnqValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAUPricingTrnMCRExtRow() As BoAAAUPricingTrnMCRExtRow
            Return CType(Me.NewRow,BoAAAUPricingTrnMCRExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAAUPricingTrnMCRExtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAAUPricingTrnMCRExtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanged(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowChanging(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleted(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAUPricingTrnMCRExtRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAUPricingTrnMCRExtRowDeleting(Me, New BoAAAUPricingTrnMCRExtRowChangeEvent(CType(e.Row,BoAAAUPricingTrnMCRExtRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAUPricingTrnMCRExtRow(ByVal row As BoAAAUPricingTrnMCRExtRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenUp = New DsProGenUp()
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
            attribute2.FixedValue = "BoAAAUPricingTrnMCRExtDataTable"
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
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectMultiClassUPRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqValDate As Global.System.Data.DataColumn
        
        Private columnLastValDate As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pBoAAAUPricingTrnSelectMultiClassUP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastValDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastValDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRatio
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectMultiClassUPRowChanging As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectMultiClassUPRowChanged As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectMultiClassUPRowDeleting As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAUPricingTrnSelectMultiClassUPRowDeleted As pBoAAAUPricingTrnSelectMultiClassUPRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
