' Defines typed DataSet tables that wrap ADO.NET DataTable with typed row access, typed row events
' and an XML schema hook for serialization. The approval table converts DataTable's deleting
' notification into a typed event and can delete a row immediately. It also builds the schema type
' that XML serialization uses for the table, and adds the owning DataSet's schema to the caller's
' XmlSchemaSet only when no byte-identical copy is already there. The income distribution table
' keeps one DataColumn reference per column, exposed through read-only properties, and offers
' typed indexing and row-change events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
            Inherits TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
            
            ''' <summary>
            ''' Runs whenever a row of this table is about to be deleted, and adds a typed
            ''' notification on top of the DataTable one so subscribers receive the row as a
            ''' pGetFoUTFTranApprovalByTradeDateRow and not as a plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the DataTable RowDeleting event run
                ' before handlers of the typed event.
                MyBase.OnRowDeleting(e)
                ' The RowDeletingEvent name is the backing delegate field Visual Basic creates for
                ' the event, and it is Nothing while there are no handlers, so the event args
                ' object is built only when someone is listening.
                If (Not (Me.pGetFoUTFTranApprovalByTradeDateRowDeletingEvent) Is Nothing) Then
                    ' The cast of e.Row succeeds only if the row is an instance of the typed row
                    ' class, and e.Action is passed through unchanged so handlers can see which
                    ' kind of change caused the deletion.
                    RaiseEvent pGetFoUTFTranApprovalByTradeDateRowDeleting(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deletes the row at once, not just marking it, so the row leaves the table and is not
            ''' kept as a pending deletion for a later update; calling row.Delete would keep it in
            ''' the table in the Deleted state until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetFoUTFTranApprovalByTradeDateRow(ByVal row As pGetFoUTFTranApprovalByTradeDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the table's XmlSchemaProvider attribute, so XML serialization calls it to
            ''' get the table's schema type. The result is a complex type made of a sequence of open
            ''' wildcard elements and two fixed attributes. As a side effect, the owning DataSet's
            ''' full schema is added to xs unless an identical copy is already there. Both return
            ''' paths give back the same type object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema; no data is loaded into it.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace, which is
                ' where an inline schema is written ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded MaxOccurs, so
                ' with MinOccurs 0 the inline schema part may be absent or repeated.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content when a matching schema is known and
                ' skips it otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 together with the default MaxOccurs of 1 means exactly one element
                ' from the diffgram namespace, which is the element that carries the table's rows.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the DataSet's namespace, so an instance
                ' document can only carry that value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName value identifies which typed table the serialized
                ' content belongs to.
                attribute2.FixedValue = "pGetFoUTFTranApprovalByTradeDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method avoids adding a second copy of the DataSet schema under
                ' the same target namespace, for example when several typed tables of this DataSet
                ' are serialized into one schema set.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If no schema is registered for that target namespace, the comparison is skipped
                ' and the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written to s1 only once. Each candidate schema
                        ' then reuses s2, which SetLength(0) empties before every write, so bytes
                        ' from an earlier candidate never remain in it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams with different lengths cannot be identical, so the
                            ' byte-by-byte loop runs only when the lengths match. Both positions
                            ' are then rewound, because the writes above leave them at the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' pair that differs or when s1 runs out. For example, with two
                                ' 400-byte streams that differ at byte 50, the loop stops with
                                ' s1.Position at 50, which is not 400, so the candidate is
                                ' rejected. With identical streams it stops at 400 and counts as a
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match: the schema set
                                ' already holds this DataSet's schema, so the type is returned
                                ' without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing in Finally releases both memory streams on the early return
                        ' inside the loop, on normal completion and when Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace was absent or when no registered schema under
                ' it matched byte for byte, so the DataSet schema is added and the schema set
                ' becomes ready for the caller's validation or export.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFIncomeDistEventDataTable
            Inherits TypedTableBase(Of aaUTFIncomeDistEventRow)
            
            ''' <summary>
            ''' Holds one DataColumn reference per table column. Each one is returned unchanged by
            ''' the matching read-only Column property, so callers reach a column through a typed
            ''' member and do not look it up by name in Columns.
            ''' </summary>
            Private columnqEventID As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnDistType As DataColumn
            
            Private columnDistNo As DataColumn
            
            Private columnCashEPF As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnEntitlementDate As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnReInvAccDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnReInvestDate As DataColumn
            
            Private columnGrossDistPerUnit As DataColumn
            
            Private columnDistributionPerUnit As DataColumn
            
            Private columnTotalUnits As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnReinvestAmt As DataColumn
            
            Private columnDividendEqualization As DataColumn
            
            Private columnTotalDistribution As DataColumn
            
            Private columnTaxableIncome As DataColumn
            
            Private columnLocalTaxation As DataColumn
            
            Private columnForeignTaxation As DataColumn
            
            Private columnNonAllowableExp As DataColumn
            
            Private columnNonTaxableInc As DataColumn
            
            Private columnNetDistAmount As DataColumn
            
            Private columnNewUnitPrice As DataColumn
            
            Private columnNAVBeforeDistribution As DataColumn
            
            Private columnWTHTaxRate As DataColumn
            
            Private columnWTHTaxAmt As DataColumn
            
            Private columnReinvestUnit As DataColumn
            
            Private columnWTHTaxUnit As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnStatusDesc As DataColumn
            
            Private columnLastExecRecCount As DataColumn
            
            Private columnTotalRecords As DataColumn
            
            Private columnStockCoID As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastApprovedBy As DataColumn
            
            Private columnLastApprovedDate As DataColumn
            
            Private columnTranCreateMethod As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name identifies the table inside a DataSet and in its XML form, so it has
                ' to stay aligned with the name the schema uses for this table.
                Me.TableName = "aaUTFIncomeDistEvent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet, so values equal to the DataSet's are not set on the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, table "en-GB" under a
                ' DataSet "en-US" is copied, while "en-US" under "en-US" is left unset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they have no
                ' DataSet-level counterpart to compare against.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As DataColumn
                Get
                    Return Me.columnqEventID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistTypeColumn() As DataColumn
                Get
                    Return Me.columnDistType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistNoColumn() As DataColumn
                Get
                    Return Me.columnDistNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashEPFColumn() As DataColumn
                Get
                    Return Me.columnCashEPF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As DataColumn
                Get
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntitlementDateColumn() As DataColumn
                Get
                    Return Me.columnEntitlementDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReInvAccDateColumn() As DataColumn
                Get
                    Return Me.columnReInvAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As DataColumn
                Get
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReInvestDateColumn() As DataColumn
                Get
                    Return Me.columnReInvestDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossDistPerUnitColumn() As DataColumn
                Get
                    Return Me.columnGrossDistPerUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistributionPerUnitColumn() As DataColumn
                Get
                    Return Me.columnDistributionPerUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As DataColumn
                Get
                    Return Me.columnTaxRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestAmtColumn() As DataColumn
                Get
                    Return Me.columnReinvestAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DividendEqualizationColumn() As DataColumn
                Get
                    Return Me.columnDividendEqualization
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalDistributionColumn() As DataColumn
                Get
                    Return Me.columnTotalDistribution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxableIncomeColumn() As DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalTaxationColumn() As DataColumn
                Get
                    Return Me.columnLocalTaxation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignTaxationColumn() As DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonAllowableExpColumn() As DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonTaxableIncColumn() As DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistAmountColumn() As DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewUnitPriceColumn() As DataColumn
                Get
                    Return Me.columnNewUnitPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVBeforeDistributionColumn() As DataColumn
                Get
                    Return Me.columnNAVBeforeDistribution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxRateColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxAmtColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReinvestUnitColumn() As DataColumn
                Get
                    Return Me.columnReinvestUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxUnitColumn() As DataColumn
                Get
                    Return Me.columnWTHTaxUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusDescColumn() As DataColumn
                Get
                    Return Me.columnStatusDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastExecRecCountColumn() As DataColumn
                Get
                    Return Me.columnLastExecRecCount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalRecordsColumn() As DataColumn
                Get
                    Return Me.columnTotalRecords
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCoIDColumn() As DataColumn
                Get
                    Return Me.columnStockCoID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInByColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnLastKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastApprovedByColumn() As DataColumn
                Get
                    Return Me.columnLastApprovedBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastApprovedDateColumn() As DataColumn
                Get
                    Return Me.columnLastApprovedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCreateMethodColumn() As DataColumn
                Get
                    Return Me.columnTranCreateMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFIncomeDistEventRow
                Get
                    Return CType(Me.Rows(index),aaUTFIncomeDistEventRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFIncomeDistEventRowChanging As aaUTFIncomeDistEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFIncomeDistEventRowChanged As aaUTFIncomeDistEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFIncomeDistEventRowDeleting As aaUTFIncomeDistEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFIncomeDistEventRowDeleted As aaUTFIncomeDistEventRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
