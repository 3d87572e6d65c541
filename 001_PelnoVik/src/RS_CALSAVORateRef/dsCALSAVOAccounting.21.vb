' Typed ADO.NET table classes nested inside the dsCALSAVOAccounting DataSet, each wrapping a
' DataTable so that callers get strongly typed rows. The GetTypedTableSchema methods describe a
' table as diffgram content. They also put the whole dataset schema into the caller's
' XmlSchemaSet, but skip that step when a byte-identical schema for the same namespace is already
' there. spCreateWrapFeeAccrualJournalDataTable builds every row through NewRowFromBuilder and
' re-raises the base DataTable row notifications as typed events. Its InitClass adds no columns.
' LorvoVexWrapFeeAccrualTmpPmtDataTable keeps its three columns in private fields and exposes them
' through read-only properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spWrapAccountForceSellingDataTable
            Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and makes sure the dataset's full schema
            ''' is in xs. The type is a sequence of lax wildcards: any number of XSD elements, then
            ''' one diffgram element. It also carries fixed namespace and tableTypeName attributes.
            ''' The dataset schema is added to xs unless a schema already held for its target
            ''' namespace serializes to the same bytes. In that case the type is returned and xs is
            ''' left as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema; it holds no rows.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue lets the schema section be absent
                ' or repeated without a practical limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching declaration is
                ' known and accepts the content otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, together with the default MaxOccurs of 1, requires exactly one
                ' diffgram element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixed values pin these attributes: namespace to the dataset's namespace and
                ' tableTypeName to this table's class name, which must match the class for the
                ' pairing to hold.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spWrapAccountForceSellingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this target namespace yet, the comparison is skipped
                ' and execution goes straight to the add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream
                    Dim s2 As MemoryStream = New MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1; each candidate is then
                        ' written into s2 and compared byte by byte against it.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' SetLength(0) empties s2, so one stream can be reused for every
                            ' candidate without bytes left over from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Serializations of different length cannot be equal, so the byte loop
                            ' runs only for same-length pairs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, because AndAlso
                                ' evaluates s1.ReadByte before s2.ReadByte. Take two 1200-byte
                                ' schemas that first differ at index 10: reading that pair leaves
                                ' s1.Position at 11, not 1200, so the loop exits and the next
                                ' candidate is tried. A full run of equal bytes leaves s1.Position
                                ' at 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the same schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no held schema matched; the
                ' dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spCreateWrapFeeAccrualJournalDataTable
            Inherits TypedTableBase(Of spCreateWrapFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Names the table and runs InitClass between BeginInit and EndInit, so setup counts as
            ''' one initialization step. InitClass is empty here, which leaves the table with no
            ''' columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeeAccrualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' taken only when they differ from the owning DataSet's values, and matching values
            ''' are left at this table's defaults. Prefix and MinimumCapacity are always copied.
            ''' Because table.DataSet is dereferenced, the source table must belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, which is the culture name, rather
                ' than by object reference.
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
            ''' Restores the table from serialized state through the base constructor, then calls
            ''' InitVars so that step runs against the restored table; InitVars has no body in this
            ''' class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows as the typed row; an index outside
            ''' 0 to Count - 1 makes the Rows lookup throw before the cast runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeeAccrualJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateWrapFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below. Each passes the row
            ''' cast to spCreateWrapFeeAccrualJournalRow together with the DataRowAction taken from
            ''' the base event.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanging As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanged As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleting As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleted As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add rejects a row that already belongs to a table, so pass a row from
            ''' NewspCreateWrapFeeAccrualJournalRow that has not been added yet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a row in one call. The empty value array fits a table with no
            ''' columns, so no field is set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                Dim rowspCreateWrapFeeAccrualJournalRow As spCreateWrapFeeAccrualJournalRow = CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
                Dim columnValuesArray() As Object = New Object() {}
                rowspCreateWrapFeeAccrualJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateWrapFeeAccrualJournalRow)
                Return rowspCreateWrapFeeAccrualJournalRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance, which is why the cast to
                ' this class holds; InitVars is then run on the copy.
                Dim cln As spCreateWrapFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateWrapFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning this class rather than a plain DataTable keeps copies made by the base
                ' class typed, which Clone depends on.
                Return New spCreateWrapFeeAccrualJournalDataTable
            End Function
            
            ''' <summary>
            ''' Called after cloning and deserialization; this table declares no column fields, so
            ''' there is nothing to bind.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast succeeds; the row stays detached
            ''' until it is passed to AddspCreateWrapFeeAccrualJournalRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                Return CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override makes every row created by NewRow an
                ' spCreateWrapFeeAccrualJournalRow, which the casts in the indexer and the event
                ' overrides depend on.
                Return New spCreateWrapFeeAccrualJournalRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type the table holds, matching what
                ' NewRowFromBuilder creates.
                Return GetType(spCreateWrapFeeAccrualJournalRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable's own RowChanged subscribers hear of
                ' the change before the typed event. The Nothing check on the event's backing
                ' field skips building event arguments when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanged(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is committed; base subscribers are again notified ahead of
                ' the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanging(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after deletion, when the row passed on is already in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleted(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, with base subscribers notified ahead of
                ' the typed event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleting(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                ' Rows.Remove takes the row out of the collection at once rather than marking it
                ' Deleted, so it is not kept as a pending delete.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same construction as in spWrapAccountForceSellingDataTable: a lax XSD-then-diffgram
            ''' sequence. The dataset schema is then added to xs unless a byte-identical copy for
            ''' its namespace is already there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This fixed value differs from the other schema method's and must name this
                ' class.
                attribute2.FixedValue = "spCreateWrapFeeAccrualJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' With no schema yet held for the namespace, the comparison is skipped and the
                ' schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream
                    Dim s2 As MemoryStream = New MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clearing s2 before each write keeps one candidate's bytes from
                            ' mixing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Take two 800-byte schemas that differ at index 0: s1.Position
                                ' stops at 1 and the candidate is passed over. Identical bytes
                                ' carry s1.Position to 800, which counts as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed however the Try block exits, including the early
                        ' Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no held schema matched or none existed for the namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
            Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
            
            ''' <summary>
            ''' Each of the three column fields backs the matching Column property below, so typed
            ''' code reaches the column without a lookup by name.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnEOMDate As DataColumn
            
            Private columnWrapFeePayDate As DataColumn
            
            ''' <summary>
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit, so setup
            ''' counts as one initialization step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexWrapFeeAccrualTmpPmt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies CaseSensitive, Locale and Namespace only where they differ from the source
            ''' table's DataSet, and always copies Prefix and MinimumCapacity; the source table must
            ''' belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' The base constructor rebuilds the table from serialized state before InitVars runs,
            ''' so InitVars sees the restored table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns whatever DataColumn the qFundCode field holds; the same pattern applies to
            ''' EOMDateColumn and WrapFeePayDateColumn.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnWrapFeePayDate
                End Get
            End Property
            
            ''' <summary>
            ''' Reports Rows.Count and is hidden from designer property grids by Browsable(false).
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Gives callers the row at a position in Rows already typed, so they need no cast of
            ''' their own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualTmpPmtRow
                Get
                    ' The cast holds because every row in this table is built as a
                    ' LorvoVexWrapFeeAccrualTmpPmtRow. A bad index throws.
                    Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualTmpPmtRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
