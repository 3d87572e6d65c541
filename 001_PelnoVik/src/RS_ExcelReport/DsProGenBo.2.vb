Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each ShouldSerialize method returns False, so the component model treats the property
        ''' whose name follows the prefix as not needing serialization. Designer and property-based
        ''' serialization then leave that table out, and its data moves only through the data set's
        ''' own serialization. The pairing is found by name through reflection, so renaming a
        ''' property without renaming its method silently breaks the link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespXenosFWDMaturityRecon() As Boolean
            ' The text after the ShouldSerialize prefix, spXenosFWDMaturityRecon, has to match the
            ' table property's name exactly, including the lower-case sp at its start. Otherwise
            ' the lookup does not pair the method with that property.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoAAAPHMTempTrn() As Boolean
            ' The result is a constant False, so it does not depend on whether the BoAAAPHMTempTrn
            ' table holds rows. A filled table and an empty one get the same answer.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexNavTwrrHst() As Boolean
            ' The method takes no arguments and reads no state. Calling it any number of times, in
            ' any order with the other ShouldSerialize methods, always gives False.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespUpdateTrnDefLCDNCDMatDate() As Boolean
            ' Method lookup by name is case-sensitive. The property must be spelled
            ' spUpdateTrnDefLCDNCDMatDate with exactly these capitals, or this method is not
            ' matched to it.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BoHoldingCheck() As Boolean
            ' The underscore after sp belongs to the property name sp_BoHoldingCheck. The method
            ' name therefore carries it too, joined straight onto the ShouldSerialize prefix.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepv_LorvoVexPositionTrnSelectUnSettleTrn() As Boolean
            ' The name pv_LorvoVexPositionTrnSelectUnSettleTrn is used as it stands after the
            ' prefix. Renaming the table property requires the same rename here, in the same
            ' characters.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespFOAAATrnBatchProcessEQTAvg() As Boolean
            ' False applies to the property value as a whole. It says nothing about individual
            ' rows or columns of spFOAAATrnBatchProcessEQTAvg, which keep whatever state they
            ' have.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCsh() As Boolean
            ' Private access keeps the method out of the class's public members. The reflection
            ' lookup described above still finds it by name for sp_BBG_ZALRORENTranCsh.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_CYSATIX_DailyPosition() As Boolean
            ' sp_CYSATIX_DailyPosition contains two underscores. Both must appear in the method
            ' name, in the same places, for the pairing to hold.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_RENNOTIA_DailyTransaction() As Boolean
            ' If this returned a condition instead of a constant, component-model serialization
            ' would include the sp_RENNOTIA_DailyTransaction table whenever that condition was
            ' True.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranBndEqtCis() As Boolean
            ' sp_BBG_ZALRORENTranBndEqtCis and sp_BBG_ZALRORENTranCis share most of their text but
            ' are separate properties. Each has its own method, and neither covers the other.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_BBG_ZALRORENTranCis() As Boolean
            ' Deleting this method affects only sp_BBG_ZALRORENTranCis. The similarly named Csh
            ' and BndEqtCis properties keep their own False results.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerialize_RadarAuditTrn() As Boolean
            ' The property name begins with an underscore, _RadarAuditTrn. The method name is
            ' therefore the prefix followed directly by that underscore, with nothing added or
            ' removed.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespRollTB() As Boolean
            ' The prefix is joined to spRollTB with no separator, which gives
            ' ShouldSerializespRollTB. The same plain concatenation holds for every method in this
            ' group.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateRatingStageFrmBPAMStatic() As Boolean
            ' DebuggerNonUserCode, here and on the other members, makes the debugger step over
            ' this code by default when only user code is being debugged.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_UpdateBNDStagePdfHst() As Boolean
            ' Nothing in the method reads the sp_UpdateBNDStagePdfHst table or its field, so it
            ' returns False even before that table has been set up.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepvLorvoVexPositionMstHstSelectCurrentGENHolding() As Boolean
            ' This name has no underscore after pv, unlike pv_LorvoVexPositionTrnSelectUnSettleTrn
            ' above. The two method names differ in that character as well.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountMovement() As Boolean
            ' As with every method in this group, sp_AccountMovement is matched purely by the text
            ' after ShouldSerialize. The return type must stay Boolean for the match to be used.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_EodPriceCheckUTF() As Boolean
            ' The trailing capitals in sp_EodPriceCheckUTF are part of the name. A property
            ' spelled with a different case for those letters would not pair with this method.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewTrans() As Boolean
            ' sp_ClientViewTrans and sp_ClientViewListing are distinct properties. Removing this
            ' method would change the result for this one only.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaServiceView() As Boolean
            ' aaServiceView does not begin with sp, but the rule is the same. Its exact name
            ' follows the prefix, and the constant False hides it from property-based
            ' serialization.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_AccountViewListing() As Boolean
            ' sp_AccountViewListing follows the same pattern. Its method is Private, takes no
            ' parameters, and returns False without touching any data.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_ClientViewListing() As Boolean
            ' This is the second of the two ClientView properties. The Listing variant is handled
            ' only here, so its paired method must stay in step with its name.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionTrn() As Boolean
            ' LorvoVexPositionTrn has no lower-case lead-in, so the method name is simply the
            ' prefix followed by the table property's name.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeLorvoVexPositionMstHst() As Boolean
            ' LorvoVexPositionMstHst and the longer
            ' pvLorvoVexPositionMstHstSelectCurrentGENHolding are different properties. Each is
            ' matched only by its own full name.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializepGetCurrentEquityHoldingByFIFO() As Boolean
            ' The name starts with a lower-case p, which stays as is after the prefix:
            ' ShouldSerialize followed by pGetCurrentEquityHoldingByFIFO.
            Return false
        End Function
        
        ''' <summary>
        ''' Only a Remove action re-runs InitVars. Add and Refresh actions pass through this handler
        ''' with no effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' The sender argument is never read. The handler therefore reacts the same way
            ' whichever collection raised the event, and only the action value decides.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' InitVars runs inside the event call, so the refresh is complete before the call
                ' that removed the item returns to its caller.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider for the whole data set. It returns a complex type that holds a single
        ''' xs:any in the data set namespace, and it makes sure the full data set schema is in xs. A
        ''' fresh DsProGenBo is built only to read its Namespace and schema, and nothing from that
        ''' instance is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A whole new data set is constructed on every call just to read its namespace and
            ' schema. It is then dropped, so each call pays the cost of building it.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' No Name is set on type, so it is returned as an anonymous complex type rather than a
            ' named global type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            ' The sequence becomes the content model of type, and the wildcard is its only member.
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' MinOccurs and MaxOccurs keep their default of 1, so the sequence accepts exactly one
            ' element from the data set namespace.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The wildcard admits any element from this namespace. The typed layout therefore
            ' comes from dsSchema in the set, not from this type.
            any.Namespace = ds.Namespace
            ' The wildcard must be in the sequence before the sequence becomes the particle, so
            ' the content model is complete when it is returned.
            sequence.Items.Add(any)
            ' Without a particle, the complex type would describe empty content, and no data set
            ' element could match it.
            type.Particle = sequence
            ' The TargetNamespace of the serializable schema drives the duplicate lookup below.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs may already hold a schema for this namespace when more than one member of a
            ' contract exposes the data set. Each such schema is written out and compared with
            ' dsSchema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 will hold the serialized bytes of dsSchema for the whole comparison.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' s2 is created once and refilled for each candidate schema, rather than a new
                ' stream being allocated on every pass.
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                ' Both streams exist before the Try begins, so the Finally block can close them no
                ' matter where an exception is thrown inside.
                Try 
                    ' schema starts as Nothing and is overwritten on every pass of the loop below.
                    ' Its value after the loop is not used.
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once, and s1 keeps those bytes for every comparison in
                    ' the loop.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are enumerated.
                    ' Schemas for other namespaces in xs are never compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' If the enumeration yields nothing, MoveNext returns False at once and
                    ' control falls through to xs.Add.
                    Do While schemas.MoveNext
                        ' xs.Schemas for a namespace returns an untyped collection, so each item
                        ' is cast back to XmlSchema before it can be written.
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate. Truncating it to zero drops the
                        ' previous candidate's bytes, so a shorter schema is never compared
                        ' against a leftover tail.
                        s2.SetLength(0)
                        ' Two schemas match only if Write produces identical bytes for both.
                        ' Schemas that mean the same but serialize differently, for example with
                        ' elements in another order, count as different and lead to a second Add.
                        schema.Write(s2)
                        ' Unequal lengths skip the byte loop, so only schemas of the same size are
                        ' read byte by byte. For example, a 4096-byte dsSchema is never scanned
                        ' against a 4100-byte candidate.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams at their end, so both are rewound before
                            ' reading.
                            s1.Position = 0
                            ' Only the positions are reset. The contents of both streams stay as
                            ' written, so s1 can be compared again against the next candidate.
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work. Each
                            ' pass reads one byte from each stream, and the loop stops at the
                            ' first unequal pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The schema is taken to be
                            ' in xs already, so the type is returned and dsSchema is not added a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                ' Returning here also ends the enumeration, so any later
                                ' candidates under the same namespace are never examined.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        ' Close is called on every path, including after an exception in Write, so
                        ' the streams never outlive this method.
                        s1.Close
                    End If
                    ' s2 is checked and closed on its own, so closing s1 first does not prevent s2
                    ' from being closed.
                    If (Not (s2) Is Nothing) Then
                        ' After Close, neither stream is used again, and no reference to either
                        ' one leaves the method.
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace, or when no candidate counted as a
            ' match. dsSchema is then added to xs.
            xs.Add(dsSchema)
            ' The same anonymous type object is returned on both paths. The return value alone
            ' does not tell a caller whether dsSchema was added or matched.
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
            ''' The table has 81 columns in all. There are 15 named value columns, then WeightCash,
            ''' WeightBond and Weight0 to Weight30 (33), then ReturnCash, ReturnBond and Return0 to
            ''' Return30 (33), so 15 + 33 + 33 = 81. Like any reference field, each is Nothing until
            ''' it is assigned. The XmlSchemaProvider attribute names GetTypedTableSchema as a
            ''' string, so that shared method must keep exactly that name.
            ''' </summary>
            Private columnBizDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field and its property, qFundCodeColumn, both keep the lower-case leading q.
            ''' Callers must use that exact spelling.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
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
            
            Private columnWeightCash As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' WeightBond is the last named weight column. The numbered weight fields follow it.
            ''' </summary>
            Private columnWeightBond As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Weight0 to Weight30 are 31 numbered columns alongside WeightCash and WeightBond.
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
            
            ''' <summary>
            ''' Weight30 closes the numbered weight range. Indexes 0 to 30 give 31 fields.
            ''' </summary>
            Private columnWeight30 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ReturnCash opens the return group, in the same position relative to the numbered
            ''' fields that WeightCash holds among the weights.
            ''' </summary>
            Private columnReturnCash As Global.System.Data.DataColumn
            
            Private columnReturnBond As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Return0 to Return30 are likewise 31 numbered columns alongside ReturnCash and
            ''' ReturnBond, using the same numbering as the Weight columns.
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
            
            ''' <summary>
            ''' Return30 is the highest return index, matching Weight30, so both numbered groups
            ''' have 31 members.
            ''' </summary>
            Private columnReturn30 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Public constructor for a table built from scratch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New must be the first statement of a VB constructor, so the table name
                ' and initialization can only follow it.
                MyBase.New
                ' TableName is the key under which a DataSet's Tables collection holds this table,
                ' and the element name used in its XML.
                Me.TableName = "LorvoVexAttributionWrk"
                ' BeginInit and EndInit bracket InitClass. DataTable defers its initialization
                ' work until EndInit, so all of InitClass runs first.
                Me.BeginInit
                ' Of the three constructors shown, only this one calls InitClass. The copy and
                ' deserialization constructors do not.
                Me.InitClass
                ' There is no Try around InitClass. If it throws, EndInit is never reached and the
                ' table stays in its initializing state.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty typed table that takes over the settings of an untyped one, without
            ''' copying any columns or rows. table must belong to a DataSet. table.DataSet is read
            ''' without a check, so a table with no DataSet throws NullReferenceException at the
            ''' first comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' MyBase.New leaves this table with no columns. Only the scalar settings below are
                ' taken over from table.
                MyBase.New
                ' TableName is copied without a comparison, so the new table always carries the
                ' same name as table.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from those
                ' of table's DataSet. Matching values are left unset, so they keep following
                ' whichever DataSet the new table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, if table has CaseSensitive True and its DataSet has False, the
                    ' new table gets True set explicitly. If both are True, nothing is set here.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, for example "en-US" against
                ' "en-US", not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' For example, a table with de-DE under a DataSet with en-US gets de-DE
                    ' assigned. A table with en-US under that DataSet is left alone.
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule. Only a table namespace that differs from its
                ' DataSet's is written onto the new table.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Setting Namespace explicitly fixes it on the new table, so it no longer
                    ' follows the namespace of any DataSet it later joins.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied with no comparison against the DataSet.
                Me.Prefix = table.Prefix
                ' MinimumCapacity sets the starting row storage. A table that preallocates room
                ' for, say, 500 rows keeps that starting size in the copy.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base DataTable constructor restores schema and rows
            ''' from info. The private column fields are not part of that data, so InitVars runs
            ''' only after the base has finished.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' info must hold data written by DataTable's own serialization. Restoring that
                ' data is left entirely to the base constructor.
                MyBase.New(info, context)
                ' VB requires MyBase.New as the first statement, so InitVars can only run after
                ' the base has restored the table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return the DataColumn objects themselves, so callers can index
            ''' rows by column object instead of by name string. Each returns whatever its field
            ''' holds, including Nothing if the field was never set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BizDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBizDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The property name keeps the lower-case q of its field, so callers must write
                    ' qFundCodeColumn exactly.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundValColumn() As Global.System.Data.DataColumn
                Get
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
                    Return Me.columnFXGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightCashColumn() As Global.System.Data.DataColumn
                Get
                    ' WeightCashColumn has a counterpart in ReturnCashColumn, and WeightBondColumn
                    ' has one in ReturnBondColumn. Each pair uses the same suffix.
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
            
            ''' <summary>
            ''' Weight0Column onward follow the field numbering one to one. A new bucket needs both
            ''' a field and a property with matching numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight0Column() As Global.System.Data.DataColumn
                Get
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
                    Return Me.columnWeight18
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight19Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight19
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight20Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight20
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight21Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight21
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight22Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight22
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight23Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight23
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight24Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight24
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight25Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight25
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight26Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight26
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight27Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight27
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight28Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight28
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight29Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight29
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Weight30Column() As Global.System.Data.DataColumn
                Get
                    ' Weight30Column is the highest index. Weight0Column to Weight30Column give 31
                    ' numbered properties.
                    Return Me.columnWeight30
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReturnCashColumn() As Global.System.Data.DataColumn
                Get
                    ' ReturnCashColumn begins the return properties, in the same order as the
                    ' weight properties: cash, bond, then the numbered columns.
                    Return Me.columnReturnCash
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReturnBondColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturnBond
                End Get
            End Property
            
            ''' <summary>
            ''' Return0Column onward use the same numbering as the Weight properties, so a given
            ''' index names the same bucket position in both sets.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return0Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReturn0
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Return1Column() As Global.System.Data.DataColumn
                Get
                    ' Return1Column and Weight1Column share index 1, so code that walks both
                    ' groups can use one loop counter for both.
                    Return Me.columnReturn1
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share the LorvoVexAttributionWrkRowChangeEventHandler delegate type,
            ''' so one handler method can be attached to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowChanging As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' These are instance events. Handlers attached to one LorvoVexAttributionWrkDataTable
            ''' are not called for changes on another table of the same type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowChanged As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached with AddHandler stays attached until RemoveHandler is called, so
            ''' a long-lived table keeps its subscribers alive.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowDeleting As LorvoVexAttributionWrkRowChangeEventHandler
            
            ''' <summary>
            ''' Declaring the event only creates the subscription point. Handlers are called only
            ''' when the class raises the event with RaiseEvent.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexAttributionWrkRowDeleted As LorvoVexAttributionWrkRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
