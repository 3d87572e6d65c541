' Defines a strongly typed DataSet and a strongly typed table for attribution work rows. A long
' run of private ShouldSerialize methods each returns False, so property-based serialization skips
' every named table property. SchemaChanged re-runs InitVars when an item is removed from a
' watched collection. GetTypedDataSetSchema supplies an XML schema type for XML serialization and
' adds the DataSet's own schema to the caller's schema set unless a matching copy is already
' there. LorvoVexAttributionWrkDataTable keeps its columns in private fields, sets its name and
' options in its constructors, and exposes each column through a read-only property.
Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' A private Boolean method named ShouldSerialize followed by a property name is found by
    ''' System.ComponentModel's reflection-based property serialization. Returning False tells that
    ''' machinery that the BoAAAPHMTempTrn property has no value worth persisting, so designers and
    ''' property grids leave it out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBoAAAPHMTempTrn() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The text after "ShouldSerialize" must match the property name exactly, so renaming
    ''' LorvoVexNavTwrrHst without also renaming this method leaves the property unpaired, and the
    ''' default serialization decision applies again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexNavTwrrHst() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The lookup uses the name as spelled, including the lower-case "sp" prefix. Changing the case
    ''' on only one side breaks the pairing just as a rename would.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespUpdateTrnDefLCDNCDMatDate() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Being Private does not hide this method from the lookup, because the pairing is resolved by
    ''' reflection rather than by a direct call. Nothing in the class needs to call it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_BoHoldingCheck() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The lookup matches only a parameterless method that returns Boolean. Adding a parameter or
    ''' changing the return type would stop it from being found, and the property would then be
    ''' treated with the default rule.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepv_LorvoVexPositionTrnSelectUnSettleTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespFOAAATrnBatchProcessEQTAvg() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The constant False applies no matter whether the table holds rows. A table with data is
    ''' skipped in the same way as an empty one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_BBG_ZALRORENTranCsh() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_CYSATIX_DailyPosition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_RENNOTIA_DailyTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_BBG_ZALRORENTranBndEqtCis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_BBG_ZALRORENTranCis() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The leading underscore belongs to the property name, so it is kept after the
    ''' "ShouldSerialize" prefix. Dropping it would pair the method with a different name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_RadarAuditTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespRollTB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_UpdateRatingStageFrmBPAMStatic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_UpdateBNDStagePdfHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvLorvoVexPositionMstHstSelectCurrentGENHolding() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_EodPriceCheckUTF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_ClientViewTrans() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeaaServiceView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexPositionTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexPositionMstHst() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Like every method in this run, this is a fixed answer with no state or side effects. Callers
    ''' may invoke it any number of times, in any order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepGetCurrentEquityHoldingByFIFO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_AccountMovement() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_AccountViewListing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_ClientViewListing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepLorvoVexPositionTrnCountTranByVoucherID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_SELDALIXGenerateTrnClientAvailableHolding() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_SELDALIXGenerateTrnClientHoldingEOD() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Long names are matched whole: every character of the property name, underscores included,
    ''' must appear after the prefix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFENNODEX_AIMS_NAV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFENNODEX_AIMS_TSCF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSELDALIX_GetWrapFeeJournalEntries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSELDALIX_GetCNDNJournalEntries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSELDALIX_GetCNDNJournalEntries_BankInterest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFENNODEX_AIMS_CAVC() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning True instead would make property-based serializers try to persist the whole table
    ''' object through this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespRollPendingList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexMasterExt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespFOAAATrnBatchProcessCSH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_CheckPendingSettlement() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Again the leading underscore is part of the paired property name and must stay in step with
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_SELDALIX_GenerateEODTrialBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSELDALIX_GenerateEODTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSELDALIX_GenerateEODHoldingPosition() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles a collection-change notification. Only Remove triggers work here; Add and Refresh
    ''' actions fall through with no effect. The sender is ignored, so the same handler serves any
    ''' collection it is attached to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only a removal makes InitVars run again. This lets whatever InitVars sets be rebuilt
        ' from what remains.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Acts as an XML schema provider. It returns a complex type whose content is a single xs:any
    ''' wildcard in the DataSet's namespace, and it makes sure the DataSet's full schema is present
    ''' in the caller's set xs, so that serializers can resolve the wildcard.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its Namespace and its serializable schema. No
        ' data is loaded into it.
        Dim ds As DsProGenBo = New DsProGenBo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard lets any element from the DataSet's namespace appear, so the returned type
        ' stays small while the real structure lives in dsSchema.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison work is done only when xs already holds at least one schema for the same
        ' target namespace. Otherwise the code goes straight to adding dsSchema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds the written form of dsSchema. s2 is reused for each candidate schema
            ' already in xs.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is written to s1 only once, before the loop, so each candidate is
                ' compared against the same bytes.
                dsSchema.Write(s1)
                ' xs.Schemas(namespace) returns every schema registered under that namespace, and
                ' each one is checked in turn until a match is found.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated to zero before each write, so bytes from an earlier, longer
                    ' candidate never trail the current one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Comparing lengths first skips the byte scan for any candidate of a different
                    ' size. For example, a 4,210-byte s1 against a 4,198-byte s2 is rejected at
                    ' once.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because writing left each position at its end,
                        ' and ReadByte reads from the current position.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream and advances both. The loop
                        ' stops when s1 reaches its end or a pair of bytes differs. For three
                        ' equal bytes, the positions go 0, 1, 2, 3 and then stop at length 3.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken as a match. The existing schema is kept,
                        ' and the type is returned without adding dsSchema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams whether the loop returns early,
                ' finds nothing or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when xs has no schema for the namespace or no candidate passed the
        ' comparison. dsSchema is then registered so the wildcard type can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexAttributionWrkDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
        
        ''' <summary>
        ''' Each private field holds one DataColumn of this table. The matching read-only property
        ''' returns the field unchanged, so the property yields Nothing for any field that has not
        ''' been assigned.
        ''' </summary>
        Private columnBizDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The lower-case "q" is part of the column field's name and is kept in the property
        ''' qFundCodeColumn as well.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FundVal, EquityVal, CashVal and BondVal each get their own column field. The code here
        ''' sets no type or default for them.
        ''' </summary>
        Private columnFundVal As Global.System.Data.DataColumn
        
        Private columnEquityVal As Global.System.Data.DataColumn
        
        Private columnCashVal As Global.System.Data.DataColumn
        
        Private columnBondVal As Global.System.Data.DataColumn
        
        Private columnLiquid As Global.System.Data.DataColumn
        
        Private columnFundPL As Global.System.Data.DataColumn
        
        Private columnFundReturn As Global.System.Data.DataColumn
        
        Private columnMgrFee As Global.System.Data.DataColumn
        
        Private columnOtherExp As Global.System.Data.DataColumn
        
        Private columnNetRtn As Global.System.Data.DataColumn
        
        Private columnForeignInv As Global.System.Data.DataColumn
        
        Private columnForeignPL As Global.System.Data.DataColumn
        
        Private columnFXGains As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' WeightCash and WeightBond stand apart from the numbered weights, which run from Weight0
        ''' to Weight30 as 31 separate fields.
        ''' </summary>
        Private columnWeightCash As Global.System.Data.DataColumn
        
        Private columnWeightBond As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The numbered weight fields share one naming pattern. Each index n is exposed by a
        ''' property named Weight(n)Column, so an index slip in either place silently swaps columns.
        ''' </summary>
        Private columnWeight0 As Global.System.Data.DataColumn
        
        Private columnWeight1 As Global.System.Data.DataColumn
        
        Private columnWeight2 As Global.System.Data.DataColumn
        
        Private columnWeight3 As Global.System.Data.DataColumn
        
        Private columnWeight4 As Global.System.Data.DataColumn
        
        Private columnWeight5 As Global.System.Data.DataColumn
        
        Private columnWeight6 As Global.System.Data.DataColumn
        
        Private columnWeight7 As Global.System.Data.DataColumn
        
        Private columnWeight8 As Global.System.Data.DataColumn
        
        Private columnWeight9 As Global.System.Data.DataColumn
        
        Private columnWeight10 As Global.System.Data.DataColumn
        
        Private columnWeight11 As Global.System.Data.DataColumn
        
        Private columnWeight12 As Global.System.Data.DataColumn
        
        Private columnWeight13 As Global.System.Data.DataColumn
        
        Private columnWeight14 As Global.System.Data.DataColumn
        
        Private columnWeight15 As Global.System.Data.DataColumn
        
        Private columnWeight16 As Global.System.Data.DataColumn
        
        Private columnWeight17 As Global.System.Data.DataColumn
        
        Private columnWeight18 As Global.System.Data.DataColumn
        
        Private columnWeight19 As Global.System.Data.DataColumn
        
        Private columnWeight20 As Global.System.Data.DataColumn
        
        Private columnWeight21 As Global.System.Data.DataColumn
        
        Private columnWeight22 As Global.System.Data.DataColumn
        
        Private columnWeight23 As Global.System.Data.DataColumn
        
        Private columnWeight24 As Global.System.Data.DataColumn
        
        Private columnWeight25 As Global.System.Data.DataColumn
        
        Private columnWeight26 As Global.System.Data.DataColumn
        
        Private columnWeight27 As Global.System.Data.DataColumn
        
        Private columnWeight28 As Global.System.Data.DataColumn
        
        Private columnWeight29 As Global.System.Data.DataColumn
        
        Private columnWeight30 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReturnCash and ReturnBond come first, followed by 31 numbered return fields from Return0
        ''' to Return30. These mirror the weight fields index for index.
        ''' </summary>
        Private columnReturnCash As Global.System.Data.DataColumn
        
        Private columnReturnBond As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' As with the weights, the number in each field name is the only link between a return
        ''' column and its property.
        ''' </summary>
        Private columnReturn0 As Global.System.Data.DataColumn
        
        Private columnReturn1 As Global.System.Data.DataColumn
        
        Private columnReturn2 As Global.System.Data.DataColumn
        
        Private columnReturn3 As Global.System.Data.DataColumn
        
        Private columnReturn4 As Global.System.Data.DataColumn
        
        Private columnReturn5 As Global.System.Data.DataColumn
        
        Private columnReturn6 As Global.System.Data.DataColumn
        
        Private columnReturn7 As Global.System.Data.DataColumn
        
        Private columnReturn8 As Global.System.Data.DataColumn
        
        Private columnReturn9 As Global.System.Data.DataColumn
        
        Private columnReturn10 As Global.System.Data.DataColumn
        
        Private columnReturn11 As Global.System.Data.DataColumn
        
        Private columnReturn12 As Global.System.Data.DataColumn
        
        Private columnReturn13 As Global.System.Data.DataColumn
        
        Private columnReturn14 As Global.System.Data.DataColumn
        
        Private columnReturn15 As Global.System.Data.DataColumn
        
        Private columnReturn16 As Global.System.Data.DataColumn
        
        Private columnReturn17 As Global.System.Data.DataColumn
        
        Private columnReturn18 As Global.System.Data.DataColumn
        
        Private columnReturn19 As Global.System.Data.DataColumn
        
        Private columnReturn20 As Global.System.Data.DataColumn
        
        Private columnReturn21 As Global.System.Data.DataColumn
        
        Private columnReturn22 As Global.System.Data.DataColumn
        
        Private columnReturn23 As Global.System.Data.DataColumn
        
        Private columnReturn24 As Global.System.Data.DataColumn
        
        Private columnReturn25 As Global.System.Data.DataColumn
        
        Private columnReturn26 As Global.System.Data.DataColumn
        
        Private columnReturn27 As Global.System.Data.DataColumn
        
        Private columnReturn28 As Global.System.Data.DataColumn
        
        Private columnReturn29 As Global.System.Data.DataColumn
        
        Private columnReturn30 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table. The table name is set before InitClass so the initialization runs
        ''' against the final name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexAttributionWrk"
            ' BeginInit and EndInit bracket InitClass, the standard DataTable initialization pair.
            ' Column and constraint setup made inside the bracket is completed together at
            ' EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, but no columns or rows. The
        ''' source table must belong to a DataSet; table.DataSet is read without a check, so a
        ''' detached table would throw a NullReferenceException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. When they match, the new table keeps following its own defaults
            ' instead of fixing a copied value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same
            ' name, such as two "en-US" instances, count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level value to compare against.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This is the deserialization constructor. The base DataTable restores the table from the
        ''' serialization info, and InitVars then runs so the table is usable after it arrives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored column as it is, with no lookup by name. Callers get the same
        ''' DataColumn object each time, suitable for row indexing or expressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BizDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBizDate
            End Get
        End Property
        
        ''' <summary>
        ''' The property name keeps the field's lower-case "q" prefix, so code that looks it up by
        ''' name must use that exact spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundValColumn() As Global.System.Data.DataColumn
            Get
                ' Like every column property here, this is read-only. Replacing a column means
                ' changing the field, not assigning through the property.
                Return Me.columnFundVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquityValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquityVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBondVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LiquidColumn() As Global.System.Data.DataColumn
            Get
                ' LiquidColumn follows the same pattern: a direct return of its field with no side
                ' effects, so it may be called repeatedly.
                Return Me.columnLiquid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundPL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MgrFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgrFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetRtnColumn() As Global.System.Data.DataColumn
            Get
                ' NetRtnColumn returns the column whose field is columnNetRtn. The shortened name
                ' is used the same way in both places.
                Return Me.columnNetRtn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignPL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsColumn() As Global.System.Data.DataColumn
            Get
                ' FXGainsColumn returns columnFXGains. The capitalized "FX" must match between the
                ' field and the property for readers tracing the pair.
                Return Me.columnFXGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightCashColumn() As Global.System.Data.DataColumn
            Get
                ' WeightCashColumn and WeightBondColumn expose the two named weights that come
                ' before the numbered series.
                Return Me.columnWeightCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightBondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightBond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight0Column() As Global.System.Data.DataColumn
            Get
                ' Weight0Column starts the numbered properties. Each WeightNColumn returns
                ' columnWeightN with the same N, and that pairing must be kept when adding or
                ' reordering members.
                Return Me.columnWeight0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight10Column() As Global.System.Data.DataColumn
            Get
                ' From index 10 on, the two-digit suffix is matched in full. Weight10Column
                ' returns columnWeight10, not columnWeight1.
                Return Me.columnWeight10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Weight18Column() As Global.System.Data.DataColumn
            Get
                ' Weight18Column follows the same rule, returning columnWeight18 for index 18.
                Return Me.columnWeight18
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
