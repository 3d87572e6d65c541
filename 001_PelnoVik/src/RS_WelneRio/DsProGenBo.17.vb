' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet, plus the hook that
' gives each table an XML schema type for serialization. Each table sets its name, then runs its
' setup between BeginInit and EndInit. It hands out rows of its own typed row class and re-raises
' the base DataTable row events as typed events. GetTypedTableSchema describes a table as a
' wildcard sequence with two fixed attributes. It also adds the DataSet's schema to the caller's
' XmlSchemaSet unless a byte-identical schema with the same target namespace is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_SYSAccCheckingToolDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SYSAccCheckingToolRow)
            
            ''' <summary>
            ''' Returns the XML schema type for this table: a sequence of XML Schema content
            ''' followed by diffgram content, with fixed attributes naming the DataSet namespace and
            ''' the table type. As a side effect it makes sure xs holds the DataSet schema exactly
            ''' once. Calling it twice with the same set adds the schema on the first call only,
            ''' because the second call finds an identical copy and returns early.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenBo instance is built only to read its Namespace and its
                ' serializable schema; it is not kept.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses maxOccurs="unbounded", so
                ' any number of schema elements, including none, may appear first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the type to the namespace of the DataSet, so XML claiming
                ' another namespace fails validation.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_SYSAccCheckingToolDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema for the whole DataSet is what gets registered, not a table-only
                ' schema.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Bytes are compared only when the set already holds schemas for this target
                ' namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once as the reference bytes; each
                        ' candidate in the set is written to s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first; leftover
                            ' bytes from a longer earlier candidate would otherwise corrupt the
                            ' length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap filter; only same-length candidates go
                            ' through the byte-by-byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The scan stops at the end or at the first differing byte. For
                                ' two 120-byte streams that differ at index 40, ReadByte has
                                ' consumed 41 bytes, so Position ends at 41, not 120, and the
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so an identical
                                ' schema is already registered and adding it again would duplicate
                                ' it.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally, so they are released both on the
                        ' early return and when Write or the enumeration throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No byte-identical schema was found, either because the namespace was absent or
                ' because every candidate differed, so the DataSet schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            
            ''' <summary>
            ''' Creates an empty, detached table named after its stored procedure result. InitClass
            ''' runs between BeginInit and EndInit, so column and constraint setup is applied as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstEOYRolling"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that mirrors the settings of an existing untyped table. It
            ''' reads table.DataSet, so the source table must belong to a DataSet. Only settings
            ''' that differ from that DataSet are copied, so the new table keeps inheriting the
            ''' rest.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is set explicitly only when the source overrode its DataSet's
                ' value. Setting it unconditionally would stop it following the DataSet later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, a source table set to fr-FR
                ' inside an en-US DataSet gets fr-FR copied, while an en-US table copies nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
                ' without comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor; the base restores the table from info, then InitVars
            ''' runs so any member references match the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Row count including rows marked Deleted, because Rows still holds them until changes
            ''' are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer. An out-of-range index throws from the Rows collection. The cast holds
            ''' because NewRowFromBuilder only produces rows of this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events, raised by the On* overrides below
            ''' after the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's NewRow method. Rows.Add throws if the row already
            ''' belongs to a table or is already in this collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call, returning the attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Dim rowpLorvoVexDailyTrialBalanceMstEOYRollingRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                ' An empty value array assigns no column, so the row keeps the defaults it got
                ' from NewRow.
                Dim columnValuesArray() As Object = New Object() {}
                rowpLorvoVexDailyTrialBalanceMstEOYRollingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstEOYRollingRow)
                Return rowpLorvoVexDailyTrialBalanceMstEOYRollingRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into an instance from CreateInstance, which is why
            ''' the cast to this type succeeds. InitVars then refreshes the clone's member
            ''' references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone produce this typed class instead of a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and deserialization to refresh per-column references; it contains
            ''' no statements.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs once from the public constructor inside BeginInit/EndInit; it contains no
            ''' statements.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with the table's schema; it is not in Rows until it is
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstEOYRollingRow() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates goes through here, so every row is the typed row class
            ''' and the casts in Item and the event overrides never fail on rows this table made.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstEOYRollingRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class it holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstEOYRollingRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' the typed event fires with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanged(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; the base RowChanging subscribers run first,
            ''' then the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowChanging(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted; the row is passed in its deleted state, so
            ''' reading its current values can throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a row is marked deleted, after the base RowDeleting subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexDailyTrialBalanceMstEOYRollingRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstEOYRollingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ''' so no pending deletion remains for it in the table's changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstEOYRollingRow(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as the first table; only the fixed
            ''' tableTypeName differs, so XML can be mapped back to this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' This fixed value names the table class and must match it.
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstEOYRollingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Without a schema already registered for this namespace, the comparison is
                ' skipped and the schema is added below.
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
                                
                                ' Stops at the first mismatch; only a run that consumes all of s1
                                ' counts as identical.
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
                ' Reached when the namespace was absent or no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow)
            
            ''' <summary>
            ''' Default constructor for the settlement update result table; initialization follows
            ''' the same BeginInit, InitClass, EndInit order as the table above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is assigned before initialization so the table is named during the
                ' setup that follows.
                Me.TableName = "pLorvoVexSettlementTrnUpdateBnkAmtBySettleID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Mirrors an existing table's settings. The source must belong to a DataSet, because
            ''' its CaseSensitive, Locale and Namespace are compared against that DataSet's values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copied only on a difference, so a table that matches its DataSet keeps following
                ' the DataSet's setting.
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
            
            ''' <summary>
            ''' Restores the table from serialized data, then calls InitVars so member references
            ''' match the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
