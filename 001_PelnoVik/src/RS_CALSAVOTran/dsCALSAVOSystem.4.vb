' Typed table classes nested in the dsCALSAVOSystem DataSet wrap DataTable so that rows come back
' as their own row type, with typed add and remove helpers and typed row events. Rows are made
' through NewRowFromBuilder, which is what lets NewRow, Item and the event overrides cast rows to
' the typed class. Clone and the deserialization constructor both let the base class copy the
' table and then call InitVars to re-bind cached column fields. For XML serialization,
' GetTypedTableSchema describes a table as a wildcard sequence tagged with the dataset namespace
' and the table type name. It also adds the full dataset schema to the caller's schema set unless
' a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIOTransactionCalsavoListDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoListRow)
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table to the serializer. It declares no
        ''' columns itself: the real column definitions travel in the dataset schema, which this
        ''' method places in xs unless an identical one is already present. The same type object is
        ''' returned on both exit paths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero to Decimal.MaxValue occurrences, which stands for an unbounded number of inline
            ' XML Schema elements. Lax processing validates them only where a matching declaration
            ' is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after any inline schema.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the dataset's Namespace, so a reader can tie the
            ' element back to this dataset's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed table type name lets a reader pick this table class when it rebuilds the
            ' data.
            attribute2.FixedValue = "paaDORDAVIOTransactionCalsavoListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable gives the whole dataset schema, covering every table and not
            ' only this one.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for the same target
            ' namespace; otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema once, while s2 is reused for each candidate
                ' schema in the set.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 drops the previous candidate's bytes, so its length reflects
                        ' only the schema being checked now.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be byte-identical, so the
                        ' byte loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from both streams and advances both before
                            ' comparing. With lengths of 500 and a mismatch at byte 120, the loop
                            ' stops with s1.Position at 121; if every byte matches, it stops at
                            ' 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equal to Length means every byte matched, so the identical
                            ' schema is already in xs and the set is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none matches byte for byte. In
            ' the second case dsSchema is added alongside the differing schemas of the same
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class paaDORDAVIOProductTypeCalsavoLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOProductTypeCalsavoLookUpRow)
        
        ''' <summary>
        ''' TableName is set before InitClass, and InitClass runs between BeginInit and EndInit so
        ''' that setup is batched. Because InitClass is empty here, a new table starts with no
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOProductTypeCalsavoLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only where they differ from the source's DataSet, so values that match keep
        ''' following whichever dataset this table later joins. Locales are compared by their string
        ''' form. The source table must belong to a DataSet, because table.DataSet is read without a
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' The base constructor restores the table from the serialized data, and InitVars then
        ''' re-binds cached column references. For this table InitVars has nothing to bind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Rows.Count includes rows that are marked deleted but have not yet been removed by
        ''' AcceptChanges.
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
        ''' Indexes the Rows collection and casts to the typed row. An index outside 0 to Count - 1
        ''' throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOProductTypeCalsavoLookUpRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOProductTypeCalsavoLookUpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror RowChanging, RowChanged, RowDeleting and RowDeleted, and
        ''' are raised from the overrides further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOProductTypeCalsavoLookUpRowChanging As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOProductTypeCalsavoLookUpRowChanged As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOProductTypeCalsavoLookUpRowDeleting As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOProductTypeCalsavoLookUpRowDeleted As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewpaaDORDAVIOProductTypeCalsavoLookUpRow. DataRowCollection.Add
        ''' rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOProductTypeCalsavoLookUpRow(ByVal row As paaDORDAVIOProductTypeCalsavoLookUpRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The value array is empty because this
        ''' table has no columns to fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOProductTypeCalsavoLookUpRow() As paaDORDAVIOProductTypeCalsavoLookUpRow
            Dim rowpaaDORDAVIOProductTypeCalsavoLookUpRow As paaDORDAVIOProductTypeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOProductTypeCalsavoLookUpRow)
            ' An upper bound of -1 makes a zero-length array, so assigning it to ItemArray sets no
            ' column values.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpaaDORDAVIOProductTypeCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOProductTypeCalsavoLookUpRow)
            Return rowpaaDORDAVIOProductTypeCalsavoLookUpRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the structure but not
        ''' the rows. InitVars then re-binds column fields on the copy, which the caller would
        ''' otherwise see unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paaDORDAVIOProductTypeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOProductTypeCalsavoLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable copying uses this factory, so copies are of this typed class and the
        ''' CType in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOProductTypeCalsavoLookUpDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds cached column fields after cloning or deserialization. This table declares no
        ''' column fields, so the body is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds the table's columns during construction. Nothing is added here, so the table stays
        ''' without columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOProductTypeCalsavoLookUpRow() As paaDORDAVIOProductTypeCalsavoLookUpRow
            ' The row is detached until it is passed to AddpaaDORDAVIOProductTypeCalsavoLookUpRow.
            Return CType(Me.NewRow,paaDORDAVIOProductTypeCalsavoLookUpRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for each new row, which makes NewRow and row loading produce the
        ''' typed row class that the casts in this class depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paaDORDAVIOProductTypeCalsavoLookUpRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the DataTable machinery, which uses it when it creates
        ''' row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOProductTypeCalsavoLookUpRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the standard RowChanged handlers fire before the typed
        ''' event. Testing the backing field skips building event args when nothing is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOProductTypeCalsavoLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowChanged(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied to the row, with e.Action stating the kind of change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOProductTypeCalsavoLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowChanging(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked deleted; the typed args carry the same row and action as the
        ''' base args.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOProductTypeCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row is marked deleted, and runs after the base OnRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOProductTypeCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once, unlike DataRow.Delete, which only marks it; so a
        ''' removed row leaves no deletion behind to send to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOProductTypeCalsavoLookUpRow(ByVal row As paaDORDAVIOProductTypeCalsavoLookUpRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProviderAttribute on this class names this method, so XML serialization
        ''' calls it to get the table's schema type. It follows the same steps as the list table's
        ''' version; only the fixed tableTypeName differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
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
            attribute2.FixedValue = "paaDORDAVIOProductTypeCalsavoLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the other version, the byte comparison runs only when xs already holds schemas
            ' for the dataset's target namespace.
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
                            
                            ' The loop ends at the end of s1 or at the first unequal byte. The
                            ' Position test below tells these two cases apart.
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
            ' dsSchema is added when no byte-identical schema was found, so xs ends up holding the
            ' full dataset schema that the returned type depends on.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
        
        ''' <summary>
        ''' Holds the column reference returned by qTrnCodeColumn, so callers reach the column
        ''' without a lookup by name.
        ''' </summary>
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the column reference returned by TrnDescColumn.
        ''' </summary>
        Private columnTrnDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set first, then InitClass runs inside BeginInit and EndInit, so column
        ''' setup is batched before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOTransactionCalsavoCorpLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name, prefix and minimum capacity, and copies CaseSensitive, Locale and Namespace
        ''' only where the source differs from its own DataSet. The source must belong to a DataSet,
        ''' because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        ''' The base constructor restores the table from serialized data, and InitVars then
        ''' refreshes the cached column fields from the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field directly, so its value depends on InitVars having run after
        ''' cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached TrnDesc column reference, with the same dependence on InitVars as
        ''' qTrnCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrnDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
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
        ''' Casts the row at the given index to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
