Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_GarleNo

    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Each ShouldSerialize method follows the ShouldSerialize&lt;Name&gt; convention of the
        ''' component model and the XML serializer. Returning false keeps the matching property from
        ''' being written on its own, and the data is written through the data set's own
        ''' serialization instead. The method name must stay exactly the prefix plus the property
        ''' name, or the pairing is lost.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespXenosFWDMaturityRecon() As Boolean
            ' Private is enough here, because the convention finds the method by reflection rather
            ' than through a public call.
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with a property named BoAAAPHMTempTrn. The text after the ShouldSerialize prefix
        ''' has to match that name letter for letter, including the run of capitals, or the
        ''' serializer no longer links this method to the property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAPHMTempTrn() As Boolean
            ' A constant False means the answer never depends on the table's contents, so an empty
            ' table and a full one are treated the same way.
            Return false
        End Function
        
        ''' <summary>
        ''' If the LorvoVexNavTwrrHst property is renamed, this method has to be renamed with it.
        ''' Otherwise the serializer stops finding the method and handles that property without this
        ''' answer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexNavTwrrHst() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The lowercase sp is part of the paired property name, so the prefix runs straight into
        ''' spUpdateTrnDefLCDNCDMatDate with no separator, and the case must stay as written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespUpdateTrnDefLCDNCDMatDate() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Underscores are ordinary name characters in Visual Basic. The pairing only holds while
        ''' sp_BoHoldingCheck appears here exactly as in the property name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BoHoldingCheck() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with pv_LorvoVexPositionTrnSelectUnSettleTrn. The capital S in UnSettle must be
        ''' kept, because the component model and the XML serializer both look the method up by its
        ''' full name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepv_LorvoVexPositionTrnSelectUnSettleTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The body is the same as every other method in this group. Only the name changes, and the
        ''' name alone ties it to spFOAAATrnBatchProcessEQTAvg.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespFOAAATrnBatchProcessEQTAvg() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' This name has two underscores, after sp and after BBG. Both must match the property
        ''' sp_BBG_ZALRORENTranCsh.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCsh() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The reflection lookup matches the method by name. Since the method is private, removing
        ''' or renaming it gives no build error anywhere else.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_CYSATIX_DailyPosition() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_RENNOTIA_DailyTransaction. Returning False here does not clear or hide
        ''' the table at run time. It only affects whether the property is written on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RENNOTIA_DailyTransaction() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' This name and the one below share the sp_BBG_ZALRORENTran stem and differ only in the
        ''' ending, BndEqtCis against Cis. Each property therefore needs its own method, because one
        ''' method pairs with exactly one property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranBndEqtCis() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_BBG_ZALRORENTranCis, the shorter of the two names that share this stem.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCis() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The paired property name begins with an underscore, so ShouldSerialize is followed
        ''' directly by _RadarAuditTrn. The underscore is part of the name, not a separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_RadarAuditTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with spRollTB. Like the rest of the group it takes no arguments, which is the
        ''' form the ShouldSerialize convention looks for.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespRollTB() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The long name sp_UpdateRatingStageFrmBPAMStatic has to be kept whole. A shortened method
        ''' name would no longer pair with the property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateRatingStageFrmBPAMStatic() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_UpdateBNDStagePdfHst. The same constant False answer applies to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateBNDStagePdfHst() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with pvLorvoVexPositionMstHstSelectCurrentGENHolding. Unlike
        ''' pv_LorvoVexPositionTrnSelectUnSettleTrn above, this name has no underscore after pv, and
        ''' the method follows that difference exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepvLorvoVexPositionMstHstSelectCurrentGENHolding() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_AccountMovement. The debugger attribute lets Just My Code stepping pass
        ''' over this method, so a breakpoint is needed to stop inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountMovement() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_EodPriceCheckUTF. The capitals UTF at the end are part of the name match.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_EodPriceCheckUTF() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_ClientViewTrans. Its sibling sp_ClientViewListing further down is a
        ''' different property with a different method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewTrans() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The lowercase aa prefix belongs to the paired property name aaServiceView and is kept
        ''' unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaServiceView() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_AccountViewListing. Like all of these methods it is private and returns a
        ''' constant, so no caller can pass in a condition.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountViewListing() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with sp_ClientViewListing. A property added later without a method like this gets
        ''' no ShouldSerialize answer from this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewListing() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with LorvoVexPositionTrn, which has no sp or pv prefix, so the prefix is followed
        ''' by the bare table name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with LorvoVexPositionMstHst. The related
        ''' pvLorvoVexPositionMstHstSelectCurrentGENHolding name has its own separate method above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionMstHst() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Paired with pGetCurrentEquityHoldingByFIFO. The single lowercase p before Get is part of
        ''' the name and must stay.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepGetCurrentEquityHoldingByFIFO() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' The signature matches CollectionChangeEventHandler, as raised when a schema collection
        ''' gains or loses an item.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Additions are ignored. Only a removal makes InitVars run again.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' Only a removal leads to InitVars being called on this data set. An Add action,
                ' or a Refresh action, falls through the test and leaves the instance exactly as
                ' it was.
                InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for the whole data set. It returns a complex type whose only
        ''' content is a wildcard element, and it makes sure xs holds the data set's own schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' This instance exists only to read the namespace and the serializable schema. It
            ' never holds caller data.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' This complex type is the value returned on every path out of the method, whether or
            ' not dsSchema ends up being added to xs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence holds just one particle, the wildcard built below. The returned type
            ' therefore describes a single element slot and lists no named elements.
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The wildcard is limited to ds.Namespace, so only elements from the data set's own
            ' namespace are allowed in this position.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' If ds.Namespace is changed, the wildcard follows it. Elements from any other
            ' namespace no longer fit the returned type.
            any.Namespace = ds.Namespace
            ' The wildcard is added to the sequence before the sequence is set as the particle.
            ' The sequence is already complete when the type takes it.
            sequence.Items.Add(any)
            ' Setting Particle makes the sequence the content model of the type. Without it the
            ' returned type would be empty.
            type.Particle = sequence
            ' dsSchema is the single schema object that is both compared against xs and, if
            ' nothing matches, added to xs at the end.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is only needed when xs already has a schema for this target
            ' namespace. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the serialized bytes of dsSchema once. Each candidate is then
                ' compared against these same bytes.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' s2 is the scratch buffer that holds one candidate schema at a time, so only two
                ' buffers exist however many candidates xs holds.
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' The Try exists so that the Finally below closes both buffers on every exit. This
                ' includes the early Return inside the loop and any exception thrown while writing
                ' a schema.
                Try 
                    ' Declared outside the loop, schema holds the current candidate. It is Nothing
                    ' only until the first MoveNext succeeds.
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written before the loop and never again, so s1 keeps the same
                    ' length for every comparison.
                    dsSchema.Write(s1)
                    ' Only schemas whose target namespace equals dsSchema's are enumerated.
                    ' Schemas in other namespaces in xs are never compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' When this enumeration yields nothing, the loop body never runs, and control
                    ' reaches the Add after the Try block.
                    Do While schemas.MoveNext
                        ' Items of an XmlSchemaSet collection are XmlSchema objects, which is why
                        ' this cast can be made on each item.
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema in the namespace, so it is
                        ' truncated first. Without this, each candidate would be written after the
                        ' previous one, and the lengths would stop lining up with s1.
                        s2.SetLength(0)
                        ' Writing the candidate into the now empty s2 gives a byte image in the
                        ' same form as s1, so equal bytes mean equal serialized schemas.
                        schema.Write(s2)
                        ' Equal length is a cheap filter before the byte scan. For example, a
                        ' 900-byte dsSchema against an 850-byte candidate is rejected without
                        ' reading either stream.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves a stream positioned at its end, so both are rewound
                            ' before comparing. s1 is written only once and is rewound again for
                            ' each candidate.
                            s1.Position = 0
                            ' s2 has to be rewound together with s1. Otherwise ReadByte on s2
                            ' would start at its end and return -1.
                            s2.Position = 0
                            
                            ' The loop stops at the first pair of bytes that differ, or once s1
                            ' has been read to its end. Both ReadByte calls advance their stream
                            ' on every test, including the test that fails.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The caller gets the type
                            ' back, and dsSchema is not added to xs a second time.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside the Try still runs the Finally, so both
                                ' streams are closed before the caller receives the type.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This block runs on every exit, including the early Return inside the loop,
                    ' so both buffers are closed either way.
                    If (Not (s1) Is Nothing) Then
                        ' The Not Is Nothing tests guard the Close calls. Both streams are created
                        ' before the Try, so the tests pass whenever this block is reached.
                        s1.Close
                    End If
                    ' s2 is closed on its own test, after s1. Each stream is checked separately
                    ' rather than assuming one implies the other.
                    If (Not (s2) Is Nothing) Then
                        ' Closing s2 here frees the scratch buffer that held the last candidate
                        ' written.
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace, or when none of its schemas
            ' there was taken as a match. In the second case xs then holds more than one schema
            ' for that namespace.
            xs.Add(dsSchema)
            ' The type is returned only after dsSchema is in xs. The caller's set therefore holds
            ' this data set's schema on this path.
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexAttributionWrkDataTable
            Inherits System.Data.TypedTableBase(Of LorvoVexAttributionWrkRow)
            
            ''' <summary>
            ''' Typed table for LorvoVexAttributionWrk rows. TypedTableBase gives typed enumeration
            ''' over LorvoVexAttributionWrkRow. The XmlSchemaProvider attribute names
            ''' GetTypedTableSchema, which must stay a Shared method of this class under that exact
            ''' name, because the XML serializer calls it by name to obtain the table's schema.
            ''' </summary>
            Private columnBizDate As System.Data.DataColumn
            
            ''' <summary>
            ''' The field name keeps the lowercase q of qFundCode, matching the qFundCodeColumn
            ''' accessor below.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            ''' <summary>
            ''' Every column field here is a plain DataColumn reference. It stays Nothing until
            ''' something assigns it, and the accessors pass that Nothing straight through.
            ''' </summary>
            Private columnFundVal As System.Data.DataColumn
            
            ''' <summary>
            ''' EquityValColumn returns this field. Code that indexes rows by the DataColumn object
            ''' keeps working after a change of ColumnName, which a string index would not.
            ''' </summary>
            Private columnEquityVal As System.Data.DataColumn
            
            ''' <summary>
            ''' CashValColumn returns this field. It sits alongside the separate WeightCash and
            ''' ReturnCash fields below.
            ''' </summary>
            Private columnCashVal As System.Data.DataColumn
            
            ''' <summary>
            ''' BondValColumn returns this field, alongside WeightBond and ReturnBond below.
            ''' </summary>
            Private columnBondVal As System.Data.DataColumn
            
            ''' <summary>
            ''' LiquidColumn returns this field.
            ''' </summary>
            Private columnLiquid As System.Data.DataColumn
            
            ''' <summary>
            ''' FundPLColumn returns this field. ForeignPL, further down, is a different field with
            ''' its own accessor.
            ''' </summary>
            Private columnFundPL As System.Data.DataColumn
            
            ''' <summary>
            ''' FundReturnColumn returns this field, which is distinct from NetRtn below.
            ''' </summary>
            Private columnFundReturn As System.Data.DataColumn
            
            ''' <summary>
            ''' MgrFeeColumn returns this field.
            ''' </summary>
            Private columnMgrFee As System.Data.DataColumn
            
            ''' <summary>
            ''' OtherExpColumn returns this field.
            ''' </summary>
            Private columnOtherExp As System.Data.DataColumn
            
            ''' <summary>
            ''' NetRtnColumn returns this field. The short form Rtn is part of the name and is used
            ''' as it stands.
            ''' </summary>
            Private columnNetRtn As System.Data.DataColumn
            
            ''' <summary>
            ''' ForeignInvColumn returns this field.
            ''' </summary>
            Private columnForeignInv As System.Data.DataColumn
            
            ''' <summary>
            ''' ForeignPLColumn returns this field.
            ''' </summary>
            Private columnForeignPL As System.Data.DataColumn
            
            ''' <summary>
            ''' FXGainsColumn returns this field. Its capital X is part of the name.
            ''' </summary>
            Private columnFXGains As System.Data.DataColumn
            
            ''' <summary>
            ''' WeightCashColumn returns this field. Its pair on the return side is
            ''' columnReturnCash.
            ''' </summary>
            Private columnWeightCash As System.Data.DataColumn
            
            ''' <summary>
            ''' WeightBondColumn returns this field. Its pair on the return side is
            ''' columnReturnBond.
            ''' </summary>
            Private columnWeightBond As System.Data.DataColumn
            
            ''' <summary>
            ''' Weight0 to Weight30 are 31 columns, numbered from zero. They sit next to the
            ''' separate WeightCash and WeightBond columns.
            ''' </summary>
            Private columnWeight0 As System.Data.DataColumn
            
            ''' <summary>
            ''' The numbering is dense. Weight1 follows Weight0, and each index up to 30 has its own
            ''' field and its own WeightNColumn accessor.
            ''' </summary>
            Private columnWeight1 As System.Data.DataColumn
            
            Private columnWeight2 As System.Data.DataColumn
            
            Private columnWeight3 As System.Data.DataColumn
            
            Private columnWeight4 As System.Data.DataColumn
            
            Private columnWeight5 As System.Data.DataColumn
            
            Private columnWeight6 As System.Data.DataColumn
            
            Private columnWeight7 As System.Data.DataColumn
            
            Private columnWeight8 As System.Data.DataColumn
            
            Private columnWeight9 As System.Data.DataColumn
            
            ''' <summary>
            ''' Weight10 pairs with columnReturn10 by its number. Keeping the numbers aligned is
            ''' what lets the two sets be read side by side.
            ''' </summary>
            Private columnWeight10 As System.Data.DataColumn
            
            Private columnWeight11 As System.Data.DataColumn
            
            Private columnWeight12 As System.Data.DataColumn
            
            Private columnWeight13 As System.Data.DataColumn
            
            Private columnWeight14 As System.Data.DataColumn
            
            Private columnWeight15 As System.Data.DataColumn
            
            Private columnWeight16 As System.Data.DataColumn
            
            Private columnWeight17 As System.Data.DataColumn
            
            Private columnWeight18 As System.Data.DataColumn
            
            Private columnWeight19 As System.Data.DataColumn
            
            ''' <summary>
            ''' Weight20 pairs with columnReturn20 in the same way.
            ''' </summary>
            Private columnWeight20 As System.Data.DataColumn
            
            Private columnWeight21 As System.Data.DataColumn
            
            Private columnWeight22 As System.Data.DataColumn
            
            Private columnWeight23 As System.Data.DataColumn
            
            Private columnWeight24 As System.Data.DataColumn
            
            Private columnWeight25 As System.Data.DataColumn
            
            Private columnWeight26 As System.Data.DataColumn
            
            Private columnWeight27 As System.Data.DataColumn
            
            Private columnWeight28 As System.Data.DataColumn
            
            Private columnWeight29 As System.Data.DataColumn
            
            ''' <summary>
            ''' Weight30 is the last numbered weight field, and its Return30 partner is the last
            ''' numbered return field.
            ''' </summary>
            Private columnWeight30 As System.Data.DataColumn
            
            ''' <summary>
            ''' ReturnCash, ReturnBond and Return0 to Return30 mirror WeightCash, WeightBond and
            ''' Weight0 to Weight30 one for one by name. Adding or removing a numbered column on one
            ''' side leaves the two sets out of step.
            ''' </summary>
            Private columnReturnCash As System.Data.DataColumn
            
            ''' <summary>
            ''' ReturnBond sits beside ReturnCash ahead of the numbered fields, the same order used
            ''' on the weight side.
            ''' </summary>
            Private columnReturnBond As System.Data.DataColumn
            
            ''' <summary>
            ''' Return0 pairs with Weight0, so index 0 starts both numbered sets.
            ''' </summary>
            Private columnReturn0 As System.Data.DataColumn
            
            Private columnReturn1 As System.Data.DataColumn
            
            Private columnReturn2 As System.Data.DataColumn
            
            Private columnReturn3 As System.Data.DataColumn
            
            Private columnReturn4 As System.Data.DataColumn
            
            Private columnReturn5 As System.Data.DataColumn
            
            Private columnReturn6 As System.Data.DataColumn
            
            Private columnReturn7 As System.Data.DataColumn
            
            Private columnReturn8 As System.Data.DataColumn
            
            Private columnReturn9 As System.Data.DataColumn
            
            ''' <summary>
            ''' Return10 lines up with Weight10 by number.
            ''' </summary>
            Private columnReturn10 As System.Data.DataColumn
            
            Private columnReturn11 As System.Data.DataColumn
            
            Private columnReturn12 As System.Data.DataColumn
            
            Private columnReturn13 As System.Data.DataColumn
            
            Private columnReturn14 As System.Data.DataColumn
            
            Private columnReturn15 As System.Data.DataColumn
            
            Private columnReturn16 As System.Data.DataColumn
            
            Private columnReturn17 As System.Data.DataColumn
            
            Private columnReturn18 As System.Data.DataColumn
            
            Private columnReturn19 As System.Data.DataColumn
            
            ''' <summary>
            ''' Return20 lines up with Weight20 by number.
            ''' </summary>
            Private columnReturn20 As System.Data.DataColumn
            
            Private columnReturn21 As System.Data.DataColumn
            
            Private columnReturn22 As System.Data.DataColumn
            
            Private columnReturn23 As System.Data.DataColumn
            
            Private columnReturn24 As System.Data.DataColumn
            
            Private columnReturn25 As System.Data.DataColumn
            
            Private columnReturn26 As System.Data.DataColumn
            
            Private columnReturn27 As System.Data.DataColumn
            
            Private columnReturn28 As System.Data.DataColumn
            
            Private columnReturn29 As System.Data.DataColumn
            
            ''' <summary>
            ''' Return30 closes the numbered return fields, matching Weight30.
            ''' </summary>
            Private columnReturn30 As System.Data.DataColumn
            
            ''' <summary>
            ''' The default constructor builds a table that stands alone and is ready to use, with
            ''' its name set and its columns set up by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor runs first, so the table is an empty DataTable before its
                ' name and columns are set.
                MyBase.New
                ' The data set finds tables by this name, so it must stay in step with the table
                ' name in the schema.
                Me.TableName = "LorvoVexAttributionWrk"
                ' BeginInit and EndInit bracket InitClass so that the column setup is applied as
                ' one initialization. EndInit must come after InitClass.
                Me.BeginInit
                ' InitClass runs between BeginInit and EndInit. Anything it sets up is finished
                ' before EndInit applies the initialization as a whole.
                Me.InitClass
                ' Calling EndInit before InitClass, or leaving it out, would leave the table in
                ' the middle of initialization.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies settings from an existing table but calls neither InitClass
            ''' nor InitVars, so it sets up no column fields of its own. The source table must
            ''' belong to a data set, because table.DataSet is read for each comparison below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' The base constructor runs first here too. What follows only copies values from
                ' the source table.
                MyBase.New
                ' The name is copied from the source table rather than fixed to
                ' LorvoVexAttributionWrk, so the new table takes whatever name the source has.
                Me.TableName = table.TableName
                ' A setting is copied only where it differs from the source table's data set.
                ' Values left at that data set's defaults are not set here, so this table keeps
                ' following whichever data set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: if the data set is not case sensitive but the source table is, the
                    ' table's True is copied. If both are False, nothing is set and the default is
                    ' kept.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString, not by reference, so two
                ' equal cultures held in separate objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' The Locale object itself is assigned, not a new culture built from its name.
                    ' The ToString comparison above decides only whether to assign it.
                    Me.Locale = table.Locale
                End If
                ' Namespace strings are compared directly, so an empty namespace on the table
                ' against a set namespace on its data set counts as a difference and is copied.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Assigned only when it differs, for the same reason as CaseSensitive and
                    ' Locale above.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the data set holds.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is copied whatever its value, so the new table reserves the same
                ' starting room for rows as the source.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the constructor used when the table is rebuilt from serialized state. It is
            ''' protected, so only the serialization machinery or a subclass can call it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's contents and columns from info. This
                ' must happen before InitVars runs.
                MyBase.New(info, context)
                ' InitVars runs after restoration because the column fields are not part of the
                ' serialized state and must be set again on the new instance.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These accessors expose the DataColumn objects for lookups, filters and expressions
            ''' without spelling column names as strings. They return whatever the field holds, with
            ''' no check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizDateColumn() As System.Data.DataColumn
                Get
                    ' Example: row(table.BizDateColumn) reads a value by the column object. This
                    ' still works if the column's ColumnName is changed, unlike row("BizDate").
                    Return Me.columnBizDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    ' The lowercase q is kept in the property name, so callers write
                    ' qFundCodeColumn.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundValColumn() As System.Data.DataColumn
                Get
                    ' Returns the FundVal field as it stands. A caller that holds the result keeps
                    ' the same DataColumn object, even if the field is later assigned again.
                    Return Me.columnFundVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EquityValColumn() As System.Data.DataColumn
                Get
                    ' Useful for building filter strings through EquityValColumn.ColumnName, so
                    ' the text follows any rename of the column.
                    Return Me.columnEquityVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashValColumn() As System.Data.DataColumn
                Get
                    ' Returns the CashVal field. CashVal, WeightCash and ReturnCash are three
                    ' separate columns with three separate accessors.
                    Return Me.columnCashVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondValColumn() As System.Data.DataColumn
                Get
                    ' Returns the BondVal field, the counterpart of CashValColumn above.
                    Return Me.columnBondVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LiquidColumn() As System.Data.DataColumn
                Get
                    ' Returns the Liquid field unchanged.
                    Return Me.columnLiquid
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPLColumn() As System.Data.DataColumn
                Get
                    ' Returns the FundPL field, which is separate from ForeignPLColumn below.
                    Return Me.columnFundPL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundReturnColumn() As System.Data.DataColumn
                Get
                    ' Returns the FundReturn field, which is separate from NetRtnColumn.
                    Return Me.columnFundReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgrFeeColumn() As System.Data.DataColumn
                Get
                    ' Returns the MgrFee field.
                    Return Me.columnMgrFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherExpColumn() As System.Data.DataColumn
                Get
                    ' Returns the OtherExp field.
                    Return Me.columnOtherExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetRtnColumn() As System.Data.DataColumn
                Get
                    ' Returns the NetRtn field under the short name as written.
                    Return Me.columnNetRtn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignInvColumn() As System.Data.DataColumn
                Get
                    ' Returns the ForeignInv field.
                    Return Me.columnForeignInv
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignPLColumn() As System.Data.DataColumn
                Get
                    ' Returns the ForeignPL field.
                    Return Me.columnForeignPL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsColumn() As System.Data.DataColumn
                Get
                    ' Returns the FXGains field.
                    Return Me.columnFXGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightCashColumn() As System.Data.DataColumn
                Get
                    ' Returns the WeightCash field. It pairs by name with ReturnCashColumn further
                    ' down.
                    Return Me.columnWeightCash
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightBondColumn() As System.Data.DataColumn
                Get
                    ' Returns the WeightBond field. It pairs by name with ReturnBondColumn.
                    Return Me.columnWeightBond
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight0Column() As System.Data.DataColumn
                Get
                    ' The numbered weight accessors start here at 0. WeightNColumn returns
                    ' columnWeightN for each N shown.
                    Return Me.columnWeight0
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight1Column() As System.Data.DataColumn
                Get
                    ' Weight1Column returns columnWeight1. Using the typed accessor avoids a
                    ' runtime lookup by the string "Weight1".
                    Return Me.columnWeight1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight2Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight3Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight4Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight5Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight6Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight7Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight7
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight8Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight8
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight9Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight9
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight10Column() As System.Data.DataColumn
                Get
                    ' Weight10Column pairs with columnWeight10. A typo in a string name such as
                    ' "Weigth10" would fail only at run time, which the typed accessor avoids.
                    Return Me.columnWeight10
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight11Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight11
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight12Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight12
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight13Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight13
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight14Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight14
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight15Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight15
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight16Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight16
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight17Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight17
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight18Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight18
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight19Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight19
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight20Column() As System.Data.DataColumn
                Get
                    ' Weight20Column returns the field for index 20 unchanged.
                    Return Me.columnWeight20
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight21Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight21
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight22Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight22
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight23Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight23
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight24Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight24
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight25Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight25
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight26Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight26
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight27Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight27
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight28Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight28
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight29Column() As System.Data.DataColumn
                Get
                    Return Me.columnWeight29
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight30Column() As System.Data.DataColumn
                Get
                    ' Weight30Column is the highest numbered weight accessor, for index 30.
                    Return Me.columnWeight30
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReturnCashColumn() As System.Data.DataColumn
                Get
                    ' ReturnCashColumn mirrors WeightCashColumn on the return side.
                    Return Me.columnReturnCash
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReturnBondColumn() As System.Data.DataColumn
                Get
                    ' ReturnBondColumn mirrors WeightBondColumn on the return side.
                    Return Me.columnReturnBond
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return0Column() As System.Data.DataColumn
                Get
                    ' Return0Column mirrors Weight0Column. The numbered return accessors start at
                    ' index 0, like the weights.
                    Return Me.columnReturn0
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return1Column() As System.Data.DataColumn
                Get
                    ' Return1Column mirrors Weight1Column.
                    Return Me.columnReturn1
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events take LorvoVexAttributionWrkRowChangeEventHandler. Changing and
            ''' Deleting pair with Changed and Deleted in the same way as the DataTable row events
            ''' they mirror.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowChanging As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' The Changed event pairs with Changing above. Handlers attach with AddHandler and are
            ''' removed with RemoveHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowChanged As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting uses the same handler type as the change events, so one handler method can
            ''' be attached to more than one of these events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowDeleting As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' Deleted is the last of the four typed events. All four share
            ''' LorvoVexAttributionWrkRowChangeEventHandler as their handler type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowDeleted As LorvoVexAttributionWrkRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
