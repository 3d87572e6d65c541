' Holds strongly typed DataTable classes nested inside the dsCALSAVOAccounting DataSet, each
' giving typed row access over the untyped DataTable API. Each table's default constructor sets
' the table name and runs InitClass between BeginInit and EndInit, a copy constructor carries
' settings over from another table, and a serialization constructor rebuilds from stored data and
' then calls InitVars. Row events raised by the base DataTable are passed on again as typed events
' carrying the typed row. GetTypedTableSchema is the hook named by XmlSchemaProviderAttribute: it
' returns a complex type for the table and adds the DataSet's schema to the caller's schema set
' unless an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class spWrapAccountForceSellingDataTable
        Inherits TypedTableBase(Of spWrapAccountForceSellingRow)
        
        ''' <summary>
        ''' Builds the schema type that XmlSchemaProviderAttribute asks for when XML serialization
        ''' describes this table, and makes sure the owning DataSet's schema is in xs so that the
        ''' type can be resolved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type itself has no named elements; its shape comes from the wildcard sequence
            ' and the two fixed attributes built below.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet is made only to read its Namespace and its serializable schema; none
            ' of its data is used.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' since MaxOccurs set to Decimal.MaxValue stands for unbounded; Lax processing
            ' validates them only where a matching declaration exists.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, the
            ' format a DataSet uses when it writes its rows with change tracking.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes pin the namespace and the table type name, so a reader of the
            ' schema can tell which table class the element belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spWrapAccountForceSellingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is added to xs at most once per target namespace when an
            ' equal copy is found, which stops a duplicate schema from being added on repeated
            ' calls.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When nothing is registered under this target namespace, the comparison is skipped
            ' and the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written into memory streams so they can be compared as
                ' serialized bytes instead of as object graphs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate; only s2 is rewritten on
                    ' each pass.
                    dsSchema.Write(s1)
                    ' More than one schema can share a target namespace, so each one registered
                    ' under it is compared in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 first keeps bytes from an earlier, longer candidate from
                        ' being left at the end of the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check comes first and avoids the byte walk entirely; for
                        ' example, a 100-byte dsSchema against a 120-byte candidate is skipped at
                        ' once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work: each
                            ' test reads one byte from each stream, advancing both, and the walk
                            ' stops at end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding dsSchema again; with 100 equal bytes, Position ends at 100,
                            ' which equals Length.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases both streams even when Write or the enumeration
                    ' throws, and on the early Return as well.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema compared equal, so the DataSet schema is
            ' registered for the first time.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spCreateWrapFeeAccrualJournalDataTable
        Inherits TypedTableBase(Of spCreateWrapFeeAccrualJournalRow)
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events; each is raised by an override below
        ''' after the base event, carrying the row cast to the typed row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeeAccrualJournalRowChanging As spCreateWrapFeeAccrualJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeeAccrualJournalRowChanged As spCreateWrapFeeAccrualJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeeAccrualJournalRowDeleting As spCreateWrapFeeAccrualJournalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spCreateWrapFeeAccrualJournalRowDeleted As spCreateWrapFeeAccrualJournalRowChangeEventHandler
        
        ''' <summary>
        ''' The table name is set before InitClass runs; BeginInit and EndInit bracket the setup so
        ''' the table is finished as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spCreateWrapFeeAccrualJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table, taking CaseSensitive, Locale and Namespace only when
        ''' they differ from that table's DataSet, so values inherited from the DataSet stay
        ''' inherited; table must belong to a DataSet, because its DataSet properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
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
        ''' Used when the table is rebuilt from serialized data; the base constructor restores the
        ''' contents and InitVars then refreshes any cached column references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Hidden from designers by Browsable(false); it only reports Rows.Count.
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
        ''' Indexing goes through Rows, so an index outside 0 to Count minus 1 throws from the row
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateWrapFeeAccrualJournalRow
            Get
                Return CType(Me.Rows(index),spCreateWrapFeeAccrualJournalRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row through NewRow so it is the typed row class, assigns an empty ItemArray,
        ''' which leaves every value at its default, and adds it to the table before returning it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
            Dim rowspCreateWrapFeeAccrualJournalRow As spCreateWrapFeeAccrualJournalRow = CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowspCreateWrapFeeAccrualJournalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspCreateWrapFeeAccrualJournalRow)
            Return rowspCreateWrapFeeAccrualJournalRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance, so the cast to this class holds;
        ''' InitVars then binds the copy's column references to its own columns rather than to this
        ''' table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spCreateWrapFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateWrapFeeAccrualJournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning this class lets DataTable.Clone and Copy produce a typed table instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spCreateWrapFeeAccrualJournalDataTable()
        End Function
        
        ''' <summary>
        ''' Has nothing to bind because InitClass adds no columns to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns, so rows of this table hold no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' NewRow reaches NewRowFromBuilder below, which is why this cast to the typed row
        ''' succeeds; the row is not added to the table until it is passed to Rows.Add or the Add
        ''' method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspCreateWrapFeeAccrualJournalRow() As spCreateWrapFeeAccrualJournalRow
            Return CType(Me.NewRow,spCreateWrapFeeAccrualJournalRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether from NewRow, loading or merging, is built here as
        ''' the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spCreateWrapFeeAccrualJournalRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class so that DataTable can create row arrays of the right type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spCreateWrapFeeAccrualJournalRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spCreateWrapFeeAccrualJournalRowChanged(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed; an exception thrown by a handler of either the base
        ''' or typed event stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spCreateWrapFeeAccrualJournalRowChanging(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this fires, the row is in the Deleted state, so its current values can no
        ''' longer be read through the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spCreateWrapFeeAccrualJournalRowDeleted(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spCreateWrapFeeAccrualJournalRowDeleting(Me, New spCreateWrapFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateWrapFeeAccrualJournalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and takes it out of the collection at once, rather than
        ''' marking it Deleted for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespCreateWrapFeeAccrualJournalRow(ByVal row As spCreateWrapFeeAccrualJournalRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the schema hook of spWrapAccountForceSellingDataTable; only the
        ''' fixed tableTypeName value differs, so both tables register the same DataSet schema into
        ''' a shared schema set once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This name must match the class name so the fixed attribute identifies this table
            ' type in the produced schema.
            attribute2.FixedValue = "spCreateWrapFeeAccrualJournalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Candidates come from every schema in xs that has the DataSet's target
                    ' namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from both streams; the walk ends at end of
                            ' s1 or at the first pair that differs.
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
            ' No match was found, so the DataSet schema is added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexWrapFeeAccrualTmpPmtDataTable
        Inherits TypedTableBase(Of LorvoVexWrapFeeAccrualTmpPmtRow)
        
        ''' <summary>
        ''' Sets the table name LorvoVexWrapFeeAccrualTmpPmt, then runs InitClass between BeginInit
        ''' and EndInit so the table is set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexWrapFeeAccrualTmpPmt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Carries CaseSensitive, Locale and Namespace over from table only where they differ from
        ''' its DataSet; Prefix and MinimumCapacity are always copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Restores the table from serialized data and then calls InitVars to refresh the cached
        ''' column references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the qFundCode column object so callers can read row values or build expressions
        ''' by column rather than by a string name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached EOMDate column object, used in the same way as the other column
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EOMDateColumn() As DataColumn
            Get
                Return Me.columnEOMDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached WrapFeePayDate column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WrapFeePayDateColumn() As DataColumn
            Get
                Return Me.columnWrapFeePayDate
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers; it passes Rows.Count straight through.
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
        ''' Casts the untyped row at index to the typed row class; an index outside the row
        ''' collection throws there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexWrapFeeAccrualTmpPmtRow
            Get
                Return CType(Me.Rows(index),LorvoVexWrapFeeAccrualTmpPmtRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
