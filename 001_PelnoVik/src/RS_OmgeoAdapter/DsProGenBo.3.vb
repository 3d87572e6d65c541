Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' By the ShouldSerialize naming convention, returning False tells property-based
        ''' serialization to skip the matching table property. The same rule applies to every
        ''' ShouldSerialize method below. The tables still travel inside the DataSet's own XML and
        ''' schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespXenosFWDMaturityRecon() As Boolean
            ' Returning the constant false means the answer never depends on the table's contents,
            ' so an empty table and a full one are treated alike. VB is not case-sensitive, so the
            ' lowercase false is the same value as False.
            Return false
        End Function
        
        ''' <summary>
        ''' The text after ShouldSerialize must spell the table property's name exactly. If the
        ''' property is renamed and this method is not, the name-based pairing is lost and the
        ''' method no longer applies to any property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAPHMTempTrn() As Boolean
            ' Being Private does not hide these methods from the convention's lookup, which finds
            ' them by reflection through their names rather than through any call written in this
            ' class.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexNavTwrrHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespUpdateTrnDefLCDNCDMatDate() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BoHoldingCheck() As Boolean
            ' The underscore in sp_BoHoldingCheck is part of the property name, so it must appear
            ' in the method name too. The convention adds nothing between ShouldSerialize and the
            ' property name.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepv_LorvoVexPositionTrnSelectUnSettleTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespFOAAATrnBatchProcessEQTAvg() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCsh() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_CYSATIX_DailyPosition() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RENNOTIA_DailyTransaction() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranBndEqtCis() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCis() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The underscore right after ShouldSerialize belongs to the property name _RadarAuditTrn,
        ''' not to the convention. Dropping it would pair the method with a different, unrelated
        ''' name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_RadarAuditTrn() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespRollTB() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateRatingStageFrmBPAMStatic() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateBNDStagePdfHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepvLorvoVexPositionMstHstSelectCurrentGENHolding() As Boolean
            ' Names that share a stem, such as LorvoVexPositionMstHst and
            ' pvLorvoVexPositionMstHstSelectCurrentGENHolding, are matched as whole names and
            ' never as prefixes. Each property therefore needs its own method, and one method
            ' never covers several.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_EodPriceCheckUTF() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewTrans() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaServiceView() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionTrn() As Boolean
            ' LorvoVexPositionTrn and pv_LorvoVexPositionTrnSelectUnSettleTrn are different
            ' properties with separate methods. Returning True here would change only the first
            ' one, and the other would still be skipped.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionMstHst() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepGetCurrentEquityHoldingByFIFO() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountMovement() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountViewListing() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewListing() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepLorvoVexPositionTrnCountTranByVoucherID() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_SELDALIXGenerateTrnClientAvailableHolding() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_SELDALIXGenerateTrnClientHoldingEOD() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFENNODEX_AIMS_NAV() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFENNODEX_AIMS_TSCF() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_GetWrapFeeJournalEntries() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_GetCNDNJournalEntries() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeSELDALIX_GetCNDNJournalEntries_BankInterest() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFENNODEX_AIMS_CAVC() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespRollPendingList() As Boolean
            ' To keep another table property out of property-based serialization, add one more
            ' method in this same form with that property's exact name. Changing one method to
            ' return True affects only its own property.
            Return false
        End Function
        
        ''' <summary>
        ''' Handles changes to a schema collection. Only a removal re-runs InitVars. Additions and
        ''' refreshes leave the current state as it is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only e.Action is read. The sender and e.Element are ignored, so the handler cannot
            ' tell which collection or which item changed, and it reacts to every removal in the
            ' same way.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' InitVars takes no arguments, so it is not told what was removed. Whatever it
                ' refreshes, it refreshes as a whole rather than for the removed item alone.
                InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that WCF and XmlSerializer use for this DataSet. The type
        ''' holds a single xs:any, so the wire contract accepts any element from the DataSet's
        ''' namespace and does not list each table. The DataSet schema is added to the caller's
        ''' schema set unless an equal copy is already there. In both cases the same complex type is
        ''' returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A fresh instance is created only to read its Namespace and its serializable schema.
            ' Every call pays for building a whole DataSet.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The complex type is built first and returned unchanged on both exit paths. Nothing
            ' after the schema check modifies it, so the match path and the add path give callers
            ' the same shape.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            ' Neither the sequence nor the wildcard sets MinOccurs or MaxOccurs, so both keep the
            ' XSD default of exactly one occurrence.
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' XmlSchemaAny is the wildcard particle. It stands for an element from the allowed
            ' namespace without naming that element.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The wildcard is limited to the DataSet's own namespace. Elements from any other
            ' namespace fall outside the returned type.
            any.Namespace = ds.Namespace
            ' The wildcard is the only item in the sequence, so the returned type names no child
            ' elements. What the content may hold is bounded only by the namespace set two lines
            ' up.
            sequence.Items.Add(any)
            ' Without this assignment the type would have no particle at all and would describe
            ' empty content, so the DataSet's elements would not fit it.
            type.Particle = sequence
            ' dsSchema is both the value compared against the caller's set and the value added to
            ' it at the end. Only its TargetNamespace decides which existing schemas are examined
            ' as candidates.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when the set already holds at least one schema with the
            ' same target namespace. Otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the written form of dsSchema. After the single Write below it is only
                ' read, so its bytes stay the same for every candidate.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' s2 is created once and reused. A set holding three schemas under this namespace
                ' therefore still allocates just two streams in total, not one per candidate.
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' The Try begins only after both streams have been created, so the Finally block
                ' always has two real streams to close.
                Try 
                    ' schema is declared outside the loop and overwritten on every pass. Its
                    ' starting Nothing is never read.
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once, outside the loop, and is compared against each
                    ' candidate. Its position is rewound before each comparison, not rewritten.
                    dsSchema.Write(s1)
                    ' A schema set can hold more than one schema per target namespace, so every
                    ' schema under this namespace is tried in turn.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' Contains returned True just above, so this collection holds at least one
                    ' schema and the loop body runs at least once.
                    Do While schemas.MoveNext
                        ' The non-generic enumerator types Current as Object, so it is cast back
                        ' to XmlSchema before Write can be called on it.
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema. Truncating it first removes
                        ' bytes left over from the previous candidate, which would otherwise
                        ' change the length check and the byte comparison.
                        s2.SetLength(0)
                        ' Each candidate is written the same way as dsSchema, so the test compares
                        ' two written forms, not object references. Example: if s1 is 1200 bytes
                        ' and this candidate writes 1180, the length test below fails and not a
                        ' single byte is read.
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte-by-byte walk runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves each stream positioned at its end. Both must be
                            ' rewound, or the loop would start at the end and compare nothing.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the comparison happens in the
                            ' condition. Each test reads one byte from each stream, so both
                            ' positions move forward together. The loop stops at the end of s1 or
                            ' at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match. The existing schema
                            ' then serves, and nothing is added to the set.
                            If (s1.Position = s1.Length) Then
                                ' Example of a rejected candidate: s1 and s2 are both 1200 bytes
                                ' and the first differing byte is the 500th. The loop stops with
                                ' s1.Position at 500, which is not 1200, so this Return is skipped
                                ' and the next candidate is tried.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace was absent or when no candidate matched. The
            ' DataSet schema is then added to the caller's set.
            xs.Add(dsSchema)
            ' Both exit paths return the same type object. The caller cannot tell from the result
            ' whether dsSchema was added or an existing schema in its set was reused.
            Return type
        End Function
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Each column is held in a field so that the typed accessors return it directly,
            ''' without a lookup by name. A field stays Nothing until the column is assigned to it.
            ''' </summary>
            Private columnBizDate As DataColumn
            
            ''' <summary>
            ''' The lowercase q is part of the column's name as used here, and the matching accessor
            ''' is qFundCodeColumn.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' The order in which these fields are declared does not set the column order. A
            ''' DataTable orders its columns by the order they are added to its Columns collection.
            ''' </summary>
            Private columnFundVal As DataColumn
            
            Private columnEquityVal As DataColumn
            
            Private columnCashVal As DataColumn
            
            Private columnBondVal As DataColumn
            
            Private columnLiquid As DataColumn
            
            Private columnFundPL As DataColumn
            
            Private columnFundReturn As DataColumn
            
            Private columnMgrFee As DataColumn
            
            Private columnOtherExp As DataColumn
            
            Private columnNetRtn As DataColumn
            
            Private columnForeignInv As DataColumn
            
            Private columnForeignPL As DataColumn
            
            Private columnFXGains As DataColumn
            
            ''' <summary>
            ''' WeightCash and WeightBond stand apart from the numbered slots. A loop over Weight0
            ''' to Weight30 leaves both of them out, so such code must handle them on its own.
            ''' </summary>
            Private columnWeightCash As DataColumn
            
            Private columnWeightBond As DataColumn
            
            ''' <summary>
            ''' Weight0 to Weight30 form 31 numbered slots, next to the named WeightCash and
            ''' WeightBond. That gives 33 weight columns in all.
            ''' </summary>
            Private columnWeight0 As DataColumn
            
            Private columnWeight1 As DataColumn
            
            Private columnWeight2 As DataColumn
            
            Private columnWeight3 As DataColumn
            
            Private columnWeight4 As DataColumn
            
            Private columnWeight5 As DataColumn
            
            Private columnWeight6 As DataColumn
            
            Private columnWeight7 As DataColumn
            
            Private columnWeight8 As DataColumn
            
            Private columnWeight9 As DataColumn
            
            Private columnWeight10 As DataColumn
            
            Private columnWeight11 As DataColumn
            
            Private columnWeight12 As DataColumn
            
            Private columnWeight13 As DataColumn
            
            Private columnWeight14 As DataColumn
            
            Private columnWeight15 As DataColumn
            
            Private columnWeight16 As DataColumn
            
            Private columnWeight17 As DataColumn
            
            Private columnWeight18 As DataColumn
            
            Private columnWeight19 As DataColumn
            
            Private columnWeight20 As DataColumn
            
            Private columnWeight21 As DataColumn
            
            Private columnWeight22 As DataColumn
            
            Private columnWeight23 As DataColumn
            
            Private columnWeight24 As DataColumn
            
            Private columnWeight25 As DataColumn
            
            Private columnWeight26 As DataColumn
            
            Private columnWeight27 As DataColumn
            
            Private columnWeight28 As DataColumn
            
            Private columnWeight29 As DataColumn
            
            ''' <summary>
            ''' Weight30 is the highest numbered weight field. No Weight31 exists, so an index above
            ''' 30 has no column to map to.
            ''' </summary>
            Private columnWeight30 As DataColumn
            
            ''' <summary>
            ''' ReturnCash and ReturnBond carry no number, just like WeightCash and WeightBond. Code
            ''' that walks the return columns by index must therefore treat them separately.
            ''' </summary>
            Private columnReturnCash As DataColumn
            
            Private columnReturnBond As DataColumn
            
            ''' <summary>
            ''' Return0 to Return30 mirror the weight slots one for one, next to ReturnCash and
            ''' ReturnBond. That gives 33 return columns, so each WeightN has a ReturnN with the
            ''' same number.
            ''' </summary>
            Private columnReturn0 As DataColumn
            
            Private columnReturn1 As DataColumn
            
            Private columnReturn2 As DataColumn
            
            Private columnReturn3 As DataColumn
            
            Private columnReturn4 As DataColumn
            
            Private columnReturn5 As DataColumn
            
            Private columnReturn6 As DataColumn
            
            Private columnReturn7 As DataColumn
            
            Private columnReturn8 As DataColumn
            
            Private columnReturn9 As DataColumn
            
            Private columnReturn10 As DataColumn
            
            Private columnReturn11 As DataColumn
            
            Private columnReturn12 As DataColumn
            
            Private columnReturn13 As DataColumn
            
            Private columnReturn14 As DataColumn
            
            Private columnReturn15 As DataColumn
            
            Private columnReturn16 As DataColumn
            
            Private columnReturn17 As DataColumn
            
            Private columnReturn18 As DataColumn
            
            Private columnReturn19 As DataColumn
            
            Private columnReturn20 As DataColumn
            
            Private columnReturn21 As DataColumn
            
            Private columnReturn22 As DataColumn
            
            Private columnReturn23 As DataColumn
            
            Private columnReturn24 As DataColumn
            
            Private columnReturn25 As DataColumn
            
            Private columnReturn26 As DataColumn
            
            Private columnReturn27 As DataColumn
            
            Private columnReturn28 As DataColumn
            
            Private columnReturn29 As DataColumn
            
            ''' <summary>
            ''' Return30 closes the list of 81 column fields: 17 named ones from BizDate to
            ''' WeightBond, 31 numbered weights, ReturnCash and ReturnBond, and 31 numbered returns.
            ''' </summary>
            Private columnReturn30 As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its columns. InitClass runs between BeginInit and
            ''' EndInit, so the table stays in its initialization state while columns are added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless base constructor gives an empty table with no columns.
                ' Everything this typed table needs is set on the lines that follow.
                MyBase.New
                ' XML reading and writing match this table by its name, so the name must agree
                ' with the element name in the DataSet schema.
                Me.TableName = "LorvoVexAttributionWrk"
                ' BeginInit and EndInit come as a pair. Any step added between them sees the table
                ' still initializing, while a step added after EndInit sees it finished.
                Me.BeginInit
                Me.InitClass
                ' EndInit closes the initialization begun two lines up, and only after it is the
                ' table ready to take rows.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table. Columns, rows and constraints are
            ''' not copied here. The table passed in must belong to a DataSet, because its DataSet
            ''' is read on the next lines.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Unlike the public constructor, this one neither calls InitClass nor wraps any
                ' step in BeginInit and EndInit, so the new table starts without the typed
                ' columns.
                MyBase.New
                ' The name is copied as it stands. The typed table therefore takes whatever name
                ' the source table had, not the fixed name the public constructor sets.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table differs
                ' from its DataSet. When they match, this table keeps its own defaults and does
                ' not pin a copied value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: if the source table is case-sensitive while its DataSet is not,
                    ' True is copied here. If both are False, nothing is set and the table keeps
                    ' its default.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Example: a source table with Locale fr-FR inside a DataSet with en-US gets
                    ' fr-FR copied. If both are en-US, this line is skipped.
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only reserves room for rows in advance. It adds no rows, and the
                ' source table's rows are left where they are.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. MyBase.New restores the table from the serialized data.
            ''' InitClass is not called here, so the columns are not built a second time. InitVars
            ''' runs after the base restore.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds the table from info. InitVars comes after this
                ' call, so it runs against a table whose restored columns already exist.
                MyBase.New(info, context)
                ' On this path InitClass is never run, so before this call the cached column
                ' fields are still Nothing, and any accessor read that early would return Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors only return the cached fields. Use them in place of string
            ''' column names, so that a renamed column fails at compile time rather than at run
            ''' time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizDateColumn() As DataColumn
                Get
                    ' The accessor returns the field itself, so repeated reads give the same
                    ' DataColumn object and comparing two reads with Is yields True.
                    Return Me.columnBizDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' The accessor keeps the field's lowercase q, so callers must write
                    ' qFundCodeColumn with that exact spelling.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundValColumn() As DataColumn
                Get
                    Return Me.columnFundVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityValColumn() As DataColumn
                Get
                    Return Me.columnEquityVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashValColumn() As DataColumn
                Get
                    Return Me.columnCashVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondValColumn() As DataColumn
                Get
                    Return Me.columnBondVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiquidColumn() As DataColumn
                Get
                    Return Me.columnLiquid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPLColumn() As DataColumn
                Get
                    Return Me.columnFundPL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundReturnColumn() As DataColumn
                Get
                    Return Me.columnFundReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgrFeeColumn() As DataColumn
                Get
                    Return Me.columnMgrFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherExpColumn() As DataColumn
                Get
                    Return Me.columnOtherExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetRtnColumn() As DataColumn
                Get
                    Return Me.columnNetRtn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignInvColumn() As DataColumn
                Get
                    Return Me.columnForeignInv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignPLColumn() As DataColumn
                Get
                    Return Me.columnForeignPL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsColumn() As DataColumn
                Get
                    Return Me.columnFXGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightCashColumn() As DataColumn
                Get
                    ' WeightCashColumn and WeightBondColumn are separate properties from the
                    ' numbered accessors that follow, so any code that picks a weight column must
                    ' handle them on their own.
                    Return Me.columnWeightCash
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightBondColumn() As DataColumn
                Get
                    Return Me.columnWeightBond
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight0Column() As DataColumn
                Get
                    ' Numbering starts at zero, so Weight0Column is the first numbered slot and
                    ' WeightNColumn is slot N plus one. For example, Weight23Column is the 24th
                    ' numbered slot.
                    Return Me.columnWeight0
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight1Column() As DataColumn
                Get
                    Return Me.columnWeight1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight2Column() As DataColumn
                Get
                    Return Me.columnWeight2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight3Column() As DataColumn
                Get
                    Return Me.columnWeight3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight4Column() As DataColumn
                Get
                    Return Me.columnWeight4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight5Column() As DataColumn
                Get
                    Return Me.columnWeight5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight6Column() As DataColumn
                Get
                    Return Me.columnWeight6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight7Column() As DataColumn
                Get
                    Return Me.columnWeight7
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight8Column() As DataColumn
                Get
                    Return Me.columnWeight8
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight9Column() As DataColumn
                Get
                    Return Me.columnWeight9
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight10Column() As DataColumn
                Get
                    ' The numbers are part of the property names, not indexes. Code that needs
                    ' WeightN for a computed N must choose among these properties itself, for
                    ' example with a Select Case on N.
                    Return Me.columnWeight10
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight11Column() As DataColumn
                Get
                    Return Me.columnWeight11
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight12Column() As DataColumn
                Get
                    Return Me.columnWeight12
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight13Column() As DataColumn
                Get
                    Return Me.columnWeight13
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight14Column() As DataColumn
                Get
                    Return Me.columnWeight14
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight15Column() As DataColumn
                Get
                    Return Me.columnWeight15
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight16Column() As DataColumn
                Get
                    Return Me.columnWeight16
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight17Column() As DataColumn
                Get
                    Return Me.columnWeight17
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight18Column() As DataColumn
                Get
                    Return Me.columnWeight18
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight19Column() As DataColumn
                Get
                    Return Me.columnWeight19
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight20Column() As DataColumn
                Get
                    Return Me.columnWeight20
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight21Column() As DataColumn
                Get
                    Return Me.columnWeight21
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight22Column() As DataColumn
                Get
                    Return Me.columnWeight22
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight23Column() As DataColumn
                Get
                    ' As with every accessor here, a read before the field is set returns Nothing.
                    ' A caller then gets a null column rather than an exception at the point of
                    ' the read.
                    Return Me.columnWeight23
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
