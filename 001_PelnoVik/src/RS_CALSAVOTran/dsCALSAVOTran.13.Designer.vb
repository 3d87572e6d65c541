Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpSecurityCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpSecurityCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEXT_SEC_ID = New Global.System.Data.DataColumn("EXT_SEC_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXT_SEC_ID)
            Me.columnSEC_NAME = New Global.System.Data.DataColumn("SEC_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEC_NAME)
            Me.columnSEC_TYP_CD = New Global.System.Data.DataColumn("SEC_TYP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEC_TYP_CD)
            Me.columnCUSIP = New Global.System.Data.DataColumn("CUSIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSIP)
            Me.columnISSUER_CD = New Global.System.Data.DataColumn("ISSUER_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUER_CD)
            Me.columnISSUE_CNTRY_CD = New Global.System.Data.DataColumn("ISSUE_CNTRY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_CNTRY_CD)
            Me.columnISSUE_DATE = New Global.System.Data.DataColumn("ISSUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_DATE)
            Me.columnLIST_EXCH_CD = New Global.System.Data.DataColumn("LIST_EXCH_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIST_EXCH_CD)
            Me.columnLOC_CRRNCY_CD = New Global.System.Data.DataColumn("LOC_CRRNCY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOC_CRRNCY_CD)
            Me.columnASSET_CRRNCY_CD = New Global.System.Data.DataColumn("ASSET_CRRNCY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASSET_CRRNCY_CD)
            Me.columnTICKER = New Global.System.Data.DataColumn("TICKER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICKER)
            Me.columnMATURE_DATE = New Global.System.Data.DataColumn("MATURE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATURE_DATE)
            Me.columnEXPIRE_DATE = New Global.System.Data.DataColumn("EXPIRE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPIRE_DATE)
            Me.columnCALL_DATE = New Global.System.Data.DataColumn("CALL_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_DATE)
            Me.columnCOUPON_RATE = New Global.System.Data.DataColumn("COUPON_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON_RATE)
            Me.columnSTRIKE_PRICE = New Global.System.Data.DataColumn("STRIKE_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRIKE_PRICE)
            Me.columnNEXT_COUPON_DATE = New Global.System.Data.DataColumn("NEXT_COUPON_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEXT_COUPON_DATE)
            Me.columnVRDN_FREQ_CD = New Global.System.Data.DataColumn("VRDN_FREQ_CD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRDN_FREQ_CD)
            Me.columnRESTR_144A = New Global.System.Data.DataColumn("RESTR_144A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTR_144A)
            Me.columnNON_MKTBL = New Global.System.Data.DataColumn("NON_MKTBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNON_MKTBL)
            Me.columnMKT_PRICE = New Global.System.Data.DataColumn("MKT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMKT_PRICE)
            Me.columnSEDOL = New Global.System.Data.DataColumn("SEDOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEDOL)
            Me.columnISIN_NO = New Global.System.Data.DataColumn("ISIN_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISIN_NO)
            Me.columnCNTRCT_SIZE = New Global.System.Data.DataColumn("CNTRCT_SIZE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNTRCT_SIZE)
            Me.columnAMT_ISSUED = New Global.System.Data.DataColumn("AMT_ISSUED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT_ISSUED)
            Me.columnAMT_OUTST = New Global.System.Data.DataColumn("AMT_OUTST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT_OUTST)
            Me.columnDAY_BASIS = New Global.System.Data.DataColumn("DAY_BASIS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_BASIS)
            Me.columnCNVRT_PRICE = New Global.System.Data.DataColumn("CNVRT_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNVRT_PRICE)
            Me.columnFIRST_PAYMENT_DATE = New Global.System.Data.DataColumn("FIRST_PAYMENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_PAYMENT_DATE)
            Me.columnLAST_PAYMENT_DATE = New Global.System.Data.DataColumn("LAST_PAYMENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PAYMENT_DATE)
            Me.columnPREV_PAYMENT_DATE = New Global.System.Data.DataColumn("PREV_PAYMENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREV_PAYMENT_DATE)
            Me.columnPAYMENT_FREQ = New Global.System.Data.DataColumn("PAYMENT_FREQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_FREQ)
            Me.columnACCRUAL_TYP_CD = New Global.System.Data.DataColumn("ACCRUAL_TYP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCRUAL_TYP_CD)
            Me.columnCALC_MODEL = New Global.System.Data.DataColumn("CALC_MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_MODEL)
            Me.columnCOLLAT_POOL_TYP = New Global.System.Data.DataColumn("COLLAT_POOL_TYP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLAT_POOL_TYP)
            Me.columnLIFETIME_CAP = New Global.System.Data.DataColumn("LIFETIME_CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIFETIME_CAP)
            Me.columnNEXT_RESET_DATE = New Global.System.Data.DataColumn("NEXT_RESET_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNEXT_RESET_DATE)
            Me.columnRESET_MARGIN = New Global.System.Data.DataColumn("RESET_MARGIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESET_MARGIN)
            Me.columnDIV_CRRNCY_CD = New Global.System.Data.DataColumn("DIV_CRRNCY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIV_CRRNCY_CD)
            Me.columnVOTING_RIGHTS_MULT = New Global.System.Data.DataColumn("VOTING_RIGHTS_MULT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOTING_RIGHTS_MULT)
            Me.columnEMBEDDED_OPTION_TYPE = New Global.System.Data.DataColumn("EMBEDDED_OPTION_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMBEDDED_OPTION_TYPE)
            Me.columnLOT_SIZE = New Global.System.Data.DataColumn("LOT_SIZE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOT_SIZE)
            Me.columnEXDIV_DATE = New Global.System.Data.DataColumn("EXDIV_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXDIV_DATE)
            Me.columnLIFETIME_FLOOR = New Global.System.Data.DataColumn("LIFETIME_FLOOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIFETIME_FLOOR)
            Me.columnRIC = New Global.System.Data.DataColumn("RIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIC)
            Me.columnMARKET_CAP = New Global.System.Data.DataColumn("MARKET_CAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKET_CAP)
            Me.columnCALC_EURO_TYPE = New Global.System.Data.DataColumn("CALC_EURO_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_EURO_TYPE)
            Me.columnCALC_TYPE = New Global.System.Data.DataColumn("CALC_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_TYPE)
            Me.columnCNTRY_OF_RISK = New Global.System.Data.DataColumn("CNTRY_OF_RISK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNTRY_OF_RISK)
            Me.columnUDF_FLOAT2 = New Global.System.Data.DataColumn("UDF_FLOAT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_FLOAT2)
            Me.columnUDF_FLOAT7 = New Global.System.Data.DataColumn("UDF_FLOAT7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_FLOAT7)
            Me.columnRESET_LAG_DAYS = New Global.System.Data.DataColumn("RESET_LAG_DAYS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESET_LAG_DAYS)
            Me.columnCOUPON_EOM_FLAG = New Global.System.Data.DataColumn("COUPON_EOM_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON_EOM_FLAG)
            Me.columnREG_S_FLAG = New Global.System.Data.DataColumn("REG_S_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_S_FLAG)
            Me.columnCPI_REFERENCE = New Global.System.Data.DataColumn("CPI_REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPI_REFERENCE)
            Me.columnREDEMPTION_VAL = New Global.System.Data.DataColumn("REDEMPTION_VAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREDEMPTION_VAL)
            Me.columnUDF_DATE1 = New Global.System.Data.DataColumn("UDF_DATE1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_DATE1)
            Me.columnUDF_DATE2 = New Global.System.Data.DataColumn("UDF_DATE2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_DATE2)
            Me.columnUDF_CHAR1 = New Global.System.Data.DataColumn("UDF_CHAR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_CHAR1)
            Me.columnUDF_CHAR2 = New Global.System.Data.DataColumn("UDF_CHAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_CHAR2)
            Me.columnUDF_CHAR3 = New Global.System.Data.DataColumn("UDF_CHAR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_CHAR3)
            Me.columnUDF_CHAR4 = New Global.System.Data.DataColumn("UDF_CHAR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_CHAR4)
            Me.columnUDF_CHAR5 = New Global.System.Data.DataColumn("UDF_CHAR5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDF_CHAR5)
            Me.columnMKT_PRICE_DATETIME = New Global.System.Data.DataColumn("MKT_PRICE_DATETIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMKT_PRICE_DATETIME)
            Me.columnUNIT_TRUST_ID = New Global.System.Data.DataColumn("UNIT_TRUST_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_TRUST_ID)
            Me.columnEXT_SEC_ID.MaxLength = 100
            Me.columnSEC_NAME.MaxLength = 255
            Me.columnSEC_TYP_CD.MaxLength = 15
            Me.columnCUSIP.MaxLength = 100
            Me.columnISSUER_CD.MaxLength = 20
            Me.columnISSUE_CNTRY_CD.MaxLength = 50
            Me.columnLIST_EXCH_CD.MaxLength = 30
            Me.columnLOC_CRRNCY_CD.MaxLength = 3
            Me.columnASSET_CRRNCY_CD.MaxLength = 30
            Me.columnTICKER.MaxLength = 100
            Me.columnRESTR_144A.MaxLength = 2
            Me.columnNON_MKTBL.MaxLength = 2
            Me.columnSEDOL.MaxLength = 100
            Me.columnISIN_NO.MaxLength = 100
            Me.columnCNTRCT_SIZE.MaxLength = 30
            Me.columnPAYMENT_FREQ.MaxLength = 8
            Me.columnACCRUAL_TYP_CD.MaxLength = 50
            Me.columnCALC_MODEL.MaxLength = 50
            Me.columnCOLLAT_POOL_TYP.MaxLength = 50
            Me.columnLIFETIME_CAP.MaxLength = 50
            Me.columnDIV_CRRNCY_CD.MaxLength = 3
            Me.columnEMBEDDED_OPTION_TYPE.MaxLength = 12
            Me.columnRIC.MaxLength = 100
            Me.columnCNTRY_OF_RISK.MaxLength = 20
            Me.columnCOUPON_EOM_FLAG.MaxLength = 50
            Me.columnREG_S_FLAG.MaxLength = 1
            Me.columnCPI_REFERENCE.MaxLength = 50
            Me.columnREDEMPTION_VAL.MaxLength = 50
            Me.columnUDF_CHAR1.MaxLength = 255
            Me.columnUDF_CHAR2.MaxLength = 255
            Me.columnUDF_CHAR3.MaxLength = 255
            Me.columnUDF_CHAR4.MaxLength = 255
            Me.columnUDF_CHAR5.MaxLength = 255
            Me.columnUNIT_TRUST_ID.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTmpSecurityCalsavoRow() As TmpSecurityCalsavoRow
            Return CType(Me.NewRow,TmpSecurityCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpSecurityCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpSecurityCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TmpSecurityCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent TmpSecurityCalsavoRowChanged(Me, New TmpSecurityCalsavoRowChangeEvent(CType(e.Row,TmpSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpSecurityCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpSecurityCalsavoRowChanging(Me, New TmpSecurityCalsavoRowChangeEvent(CType(e.Row,TmpSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpSecurityCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpSecurityCalsavoRowDeleted(Me, New TmpSecurityCalsavoRowChangeEvent(CType(e.Row,TmpSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpSecurityCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpSecurityCalsavoRowDeleting(Me, New TmpSecurityCalsavoRowChangeEvent(CType(e.Row,TmpSecurityCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpSecurityCalsavoRow(ByVal row As TmpSecurityCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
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
            attribute2.FixedValue = "TmpSecurityCalsavoDataTable"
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
    Partial Public Class aaDORDAVIOFundCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnFundPrefix As Global.System.Data.DataColumn
        
        Private columnFundPrefixMap As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnFundDesc As Global.System.Data.DataColumn
        
        Private columnBNDSource As Global.System.Data.DataColumn
        
        Private columnEQTSource As Global.System.Data.DataColumn
        
        Private columnDEVSource As Global.System.Data.DataColumn
        
        Private columnFXSource As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnPaymentEntityLoc As Global.System.Data.DataColumn
        
        Private columnPaymentEntityFor As Global.System.Data.DataColumn
        
        Private columnForeignLiquidityCurr As Global.System.Data.DataColumn
        
        Private columnqManagerCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnADI As Global.System.Data.DataColumn
        
        Private columnADINo As Global.System.Data.DataColumn
        
        Private columnEqtMonitorFlag As Global.System.Data.DataColumn
        
        Private columnBndMonitorFlag As Global.System.Data.DataColumn
        
        Private columnFundPaidUpCapital As Global.System.Data.DataColumn
        
        Private columnMgsFlag As Global.System.Data.DataColumn
        
        Private columnqCDSAcc As Global.System.Data.DataColumn
        
        Private columnFinanceYrStart As Global.System.Data.DataColumn
        
        Private columnFinanceYrEnd As Global.System.Data.DataColumn
        
        Private columnNomFinanceYrEnd As Global.System.Data.DataColumn
        
        Private columnInactiveDate As Global.System.Data.DataColumn
        
        Private columnPlaceFlag As Global.System.Data.DataColumn
        
        Private columnqCshCPGroup As Global.System.Data.DataColumn
        
        Private columnMaxTenor As Global.System.Data.DataColumn
        
        Private columnSMFIslamic As Global.System.Data.DataColumn
        
        Private columnLimitGrp As Global.System.Data.DataColumn
        
        Private columnPrintPageFlag As Global.System.Data.DataColumn
        
        Private column7DLimit As Global.System.Data.DataColumn
        
        Private column31DLimit As Global.System.Data.DataColumn
        
        Private columnCreditLimit As Global.System.Data.DataColumn
        
        Private columnqFundType As Global.System.Data.DataColumn
        
        Private columnBndInLimit As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnFundSortIndex As Global.System.Data.DataColumn
        
        Private columnSpecialValuation As Global.System.Data.DataColumn
        
        Private columnManagementFee As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnForeignFlag As Global.System.Data.DataColumn
        
        Private columnUTFlag As Global.System.Data.DataColumn
        
        Private columnFG1 As Global.System.Data.DataColumn
        
        Private columnFG2 As Global.System.Data.DataColumn
        
        Private columnContactPerson As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnqCity As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnqState As Global.System.Data.DataColumn
        
        Private columnqCountry As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnIC As Global.System.Data.DataColumn
        
        Private columnKWSPCode As Global.System.Data.DataColumn
        
        Private columnqIndexBenchmark As Global.System.Data.DataColumn
        
        Private columnqIndexBenchmarkPlus As Global.System.Data.DataColumn
        
        Private columnStampDutyFlag As Global.System.Data.DataColumn
        
        Private columnIslamic As Global.System.Data.DataColumn
        
        Private columnValuationMethod As Global.System.Data.DataColumn
        
        Private columnFWDValuMethod As Global.System.Data.DataColumn
        
        Private columnFundCycle As Global.System.Data.DataColumn
        
        Private columnqModalCode As Global.System.Data.DataColumn
        
        Private columnBondProcess As Global.System.Data.DataColumn
        
        Private columnBondTrnMethod As Global.System.Data.DataColumn
        
        Private columnEQTProcess As Global.System.Data.DataColumn
        
        Private columnExtBnkAcc As Global.System.Data.DataColumn
        
        Private columnPayMgtFeeFlag As Global.System.Data.DataColumn
        
        Private columnPayOthFeeFlag As Global.System.Data.DataColumn
        
        Private columnHiddenName1 As Global.System.Data.DataColumn
        
        Private columnHiddenName2 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd1 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd2 As Global.System.Data.DataColumn
        
        Private columnHiddenAdd3 As Global.System.Data.DataColumn
        
        Private columnUPCapSettLeg As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnExpFlag As Global.System.Data.DataColumn
        
        Private columnGSTExpFlag As Global.System.Data.DataColumn
        
        Private columnMonitorFlag As Global.System.Data.DataColumn
        
        Private columnRollEOYFlag As Global.System.Data.DataColumn
        
        Private columnSkipLimitCheck As Global.System.Data.DataColumn
        
        Private columnFundCountryID As Global.System.Data.DataColumn
        
        Private columnMaxPriceRise As Global.System.Data.DataColumn
        
        Private columnMaxPriceFall As Global.System.Data.DataColumn
        
        Private columnEndInitOffPeriod As Global.System.Data.DataColumn
        
        Private columnInitOffPrice As Global.System.Data.DataColumn
        
        Private columnqStrategyCode As Global.System.Data.DataColumn
        
        Private columnSkipAmortAccre As Global.System.Data.DataColumn
        
        Private columnIncPurificationFlag As Global.System.Data.DataColumn
        
        Private columnUPMultiClassType As Global.System.Data.DataColumn
        
        Private columnRiskFactor As Global.System.Data.DataColumn
        
        Private columnShadowFlag As Global.System.Data.DataColumn
        
        Private columnMirrorMstFund As Global.System.Data.DataColumn
        
        Private columnExchangeGnLFlag As Global.System.Data.DataColumn
        
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnqCshInvType As Global.System.Data.DataColumn
        
        Private columnqBndInvType As Global.System.Data.DataColumn
        
        Private columnqEqtInvType As Global.System.Data.DataColumn
        
        Private columnEOYRolloverGraceMth As Global.System.Data.DataColumn
        
        Private columnCshAccruedValuation As Global.System.Data.DataColumn
        
        Private columnPricingCurrency As Global.System.Data.DataColumn
        
        Private columnAmortMethod As Global.System.Data.DataColumn
        
        Private columnAgentCode As Global.System.Data.DataColumn
        
        Private columnLastMailDate As Global.System.Data.DataColumn
        
        Private columnMailFlag As Global.System.Data.DataColumn
        
        Private columnWithdrawalFlag As Global.System.Data.DataColumn
        
        Private columnPerfFeeFreq As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnBaseFundCode As Global.System.Data.DataColumn
        
        Private columnBndAccIntCalc As Global.System.Data.DataColumn
        
        Private columnCPAccIntCalc As Global.System.Data.DataColumn
        
        Private columnLicenseAgent As Global.System.Data.DataColumn
        
        Private columnValidFrom As Global.System.Data.DataColumn
        
        Private columnValidTo As Global.System.Data.DataColumn
        
        Private columnLastAccCloseDate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundCalsavoRowChanging As aaDORDAVIOFundCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundCalsavoRowChanged As aaDORDAVIOFundCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundCalsavoRowDeleting As aaDORDAVIOFundCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFundCalsavoRowDeleted As aaDORDAVIOFundCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
