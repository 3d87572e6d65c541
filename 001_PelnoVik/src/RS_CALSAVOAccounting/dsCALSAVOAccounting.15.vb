' Extends the typed DataSet dsCALSAVOAccounting with three of its table classes. The first is the
' XML schema hook for spWrapAccountForceSellingDataTable. The second is the complete
' spCreateWrapFeeAccrualJournalDataTable, which turns the base DataTable's row notifications into
' typed events and typed add, create and remove helpers. The third is
' LorvoVexWrapFeeAccrualTmpPmtDataTable, which exposes three columns, a row count, a typed indexer
' and its own row events. Both table classes that carry XmlSchemaProviderAttribute point XML
' serialization at a shared GetTypedTableSchema routine. That routine describes a table as an
' opaque schema-plus-diffgram payload and registers the whole DataSet schema in the caller's
' schema set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spWrapAccountForceSellingDataTable
            Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
            
            ''' <summary>
            ''' Builds the XML schema type that XmlSerializer uses for this table. It does not
            ''' describe individual columns. It declares a sequence of any XML Schema elements
            ''' followed by one diffgram element, both validated laxly, and two fixed attributes
            ''' that identify the DataSet namespace and this table class. It also makes sure the
            ''' full DataSet schema is present in xs, adding it only when no byte-identical schema
            ''' already sits under the same target namespace. The returned type is the same whether
            ''' or not the schema was added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A throwaway DataSet instance supplies the namespace and the serializable schema
                ' used below. A fresh one is built on every call, so repeated calls cost a full
                ' DataSet construction each time.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded: the inline schema part of the payload may be absent or
                ' repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of one, so exactly one diffgram element is
                ' required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so a reader can tell which DataSet namespace the
                ' payload belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This string must match the class name, because it is how the payload names the
                ' typed table to rebuild.
                attribute2.FixedValue = "spWrapAccountForceSellingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for this target namespace is a duplicate
                ' check needed. Otherwise execution falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate schema is
                        ' then written into s2, so the two can be compared as raw bytes instead of
                        ' structurally.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it must be emptied first.
                            ' Otherwise a previous candidate's bytes would be left in the buffer
                            ' and inflate its length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Length is a cheap first filter. For example, with a 1200-byte s1, a
                            ' 1180-byte candidate is skipped without reading a single byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads both streams in step and stops at the first
                                ' differing byte. If two 1200-byte streams differ at index 37, it
                                ' exits with s1.Position at 38, short of the length, so the
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without calling xs.Add. Adding the same schema
                                    ' twice is what this check avoids.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are created before the Try, so this Finally always has them
                        ' to close, even when Write or the enumeration throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched byte for byte, or when the namespace was
                ' not yet present at all.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spCreateWrapFeeAccrualJournalDataTable
            Inherits TypedTableBase(Of spCreateWrapFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging with the row already cast to
            ''' spCreateWrapFeeAccrualJournalRow, before a proposed change is committed. A handler
            ''' that throws here aborts the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanging As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after an add or a modification has been applied to a row of
            ''' this table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowChanged As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still readable, before it is marked
            ''' deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleting As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row state has become Deleted. Reading current
            ''' column values of the row at that point throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateWrapFeeAccrualJournalRowDeleted As spCreateWrapFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Public constructor for a standalone table. The BeginInit and EndInit bracket around
            ''' InitClass defers constraint and expression setup until the whole definition is in
            ''' place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateWrapFeeAccrualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies identity and settings from an existing table, for use by the owning DataSet
            ''' when it rebuilds its tables. table.DataSet is dereferenced unconditionally, so the
            ''' source table must belong to a DataSet or a NullReferenceException follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the DataSet's value. Otherwise
                ' this table keeps inheriting the DataSet-level value instead of freezing a copy
                ' of it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their name string, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are always
                ' copied.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Constructor used by binary serialization. The base rebuilds the columns and rows
            ''' from info, and InitVars is then called so that any column fields point at the
            ''' rebuilt columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(False) keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. An index outside 0 to Count minus 1 throws from the
            ''' underlying collection, and the cast holds because NewRowFromBuilder creates every
            ''' row of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeeAccrualJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateWrapFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row already made by NewspCreateWrapFeeAccrualJournalRow. A row that already
            ''' belongs to a table is rejected by Rows.Add with an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and appends a row in one step. Assigning a zero-length ItemArray sets no
            ''' column, so every column keeps its default. The row is returned already attached, so
            ''' later edits to it raise the Changing and Changed events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                Dim rowspCreateWrapFeeAccrualJournalRow As spCreateWrapFeeAccrualJournalRow = CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspCreateWrapFeeAccrualJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateWrapFeeAccrualJournalRow)
                Return rowspCreateWrapFeeAccrualJournalRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the structure but no rows, and builds the copy through
            ''' CreateInstance, which is why the cast to this class succeeds. InitVars then re-binds
            ''' the copy's own column references.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spCreateWrapFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateWrapFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a blank table of the same type, for
            ''' example in Clone and Copy, so copies stay typed instead of becoming plain
            ''' DataTables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateWrapFeeAccrualJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds per-column references after cloning or deserialization. With no body here,
            ''' Clone and the serialization constructor calling it leave the table unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Runs only from the public constructor, inside the BeginInit and EndInit bracket, and
            ''' is where the table's structure is defined. The empty body adds no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Typed wrapper over NewRow. The returned row is detached, with state Detached, until
            ''' it is passed to AddspCreateWrapFeeAccrualJournalRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
                Return CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow and data loading call this factory, and it is what makes every row
            ''' of this table a spCreateWrapFeeAccrualJournalRow. Both the Item cast and the event
            ''' casts depend on it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spCreateWrapFeeAccrualJournalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it allocates row arrays, for example
            ''' for Select results.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateWrapFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so untyped RowChanged listeners fire before the typed
            ''' event. The Nothing check on the event's backing field skips building the event
            ''' object when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanged(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same ordering as OnRowChanged. An exception thrown by either the base listeners or
            ''' the typed handler propagates and cancels the pending change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowChanging(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a Delete has been applied. e.Action is passed through, so handlers can
            ''' tell a delete from a rollback.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleted(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, which is the last point where handlers can
            ''' still read its current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spCreateWrapFeeAccrualJournalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spCreateWrapFeeAccrualJournalRowDeleting(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely rather than marking it Deleted.
            ''' An adapter update therefore never sees it, and there is no delete to send. Use the
            ''' row's Delete method when the removal must be persisted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema-provider routine as the one above, named by this class's
            ''' XmlSchemaProviderAttribute. It differs only in the fixed tableTypeName value, and it
            ''' shares the behaviour of adding the DataSet schema to xs only when no byte-identical
            ''' copy is present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This value must track the class name, because the serialized payload identifies
                ' its table type by it.
                attribute2.FixedValue = "spCreateWrapFeeAccrualJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema bytes are captured once and compared against each
                        ' existing schema's bytes that are written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so that only that candidate's
                            ' bytes are compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams until s1 is exhausted or a byte differs.
                                ' Reaching the end of s1 with every byte equal means the same
                                ' schema is already registered.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A match was found, so nothing is added to xs.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical copy exists under this target namespace, so the DataSet schema is
                ' registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
            Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
            
            ''' <summary>
            ''' Standalone constructor. It names the table and runs InitClass inside BeginInit and
            ''' EndInit, so the column definitions made there are committed as one batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexWrapFeeAccrualTmpPmt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Mirrors the spCreateWrapFeeAccrualJournal constructor. CaseSensitive, Locale and
            ''' Namespace are copied only where they differ from the source's DataSet, and that
            ''' DataSet must not be Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Serialization constructor. InitVars runs after the base restores the table, so the
            ''' column properties below return the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the DataColumn object for qFundCode, letting callers read row values or
            ''' build expressions without a string lookup by column name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataColumn object for EOMDate. It is the same object the table uses
            ''' internally, so changes to its settings apply to the live table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EOMDateColumn() As DataColumn
                Get
                    Return Me.columnEOMDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataColumn object for WrapFeePayDate, with the same direct reference
            ''' semantics as the other column properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
                Get
                    Return Me.columnWrapFeePayDate
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, and kept out of property grids by Browsable(False).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer. The cast holds only if every row in this table is a
            ''' LorvoVexWrapFeeAccrualTmpPmtRow, and an out-of-range index throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualTmpPmtRow
                Get
                    Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualTmpPmtRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, raised before a change is
            ''' committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanging As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after an add or an edit has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowChanged As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while the row's values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleting As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised once the row has been marked Deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexWrapFeeAccrualTmpPmtRowDeleted As LorvoVexWrapFeeAccrualTmpPmtRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
