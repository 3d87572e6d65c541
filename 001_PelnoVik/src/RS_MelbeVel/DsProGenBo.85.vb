' Typed table classes nested inside the DsProGenBo DataSet wrap plain DataTable storage with typed
' row access, typed row events and an XML schema provider. GetTypedTableSchema describes a table
' to XML serialization as a wrapper of schema and diffgram content. It also registers the owning
' DataSet's schema in the caller's XmlSchemaSet unless an identical copy is already there. Row
' creation goes through NewRowFromBuilder, which is what lets Item, NewspRollTBRow and the change
' handlers cast rows to the typed row class. The constructors and Clone call InitClass or InitVars
' after the base setup, so column state matches the instance being built.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class _RadarAuditTrnDataTable
        Inherits TypedTableBase(Of _RadarAuditTrnRow)
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table when it is serialized and, as a
        ''' side effect, makes sure the full DsProGenBo schema is present in xs. The returned type
        ''' holds a sequence of any-elements plus two fixed attributes naming the dataset namespace
        ''' and the table class. The table's columns are described by the dataset schema, not by
        ''' this type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo instance is created only to read its Namespace and its
            ' serializable schema; no data from a live dataset is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, so an
            ' inline schema may appear or be omitted; Lax processing validates them only where a
            ' matching declaration is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element from the diffgram namespace, which carries the
            ' row data together with its change state. MaxOccurs is left at its default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the serialized table to the dataset's namespace,
            ' so a reader can find the dataset schema in xs.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' tableTypeName fixes the class name, so a consumer of the schema can map the element
            ' back to this typed table.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_RadarAuditTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is checked against what xs already holds for the same target
            ' namespace before being added, because several tables of this dataset call this
            ' method against one schema set.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both candidates are serialized to memory so they can be compared as raw bytes;
                ' s1 holds the dataset schema and s2 is reused for each schema already in xs.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes of a longer earlier
                        ' candidate from trailing the current one and spoiling the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only equal-length serializations are compared byte by byte; a length
                        ' mismatch moves straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition itself advances both
                            ' streams through ReadByte. For two 100-byte schemas that first differ
                            ' at the 40th byte, the loop stops with s1.Position at 40, short of
                            ' Length, so this candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens in Finally, so the early Return above and any exception from
                    ' Write still release both streams.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds nothing under the dataset's target namespace or when no
            ' candidate matched, so the dataset schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class spRollTBDataTable
        Inherits TypedTableBase(Of spRollTBRow)
        
        ''' <summary>
        ''' Constructor for a new empty table: the name is set first, then InitClass runs between
        ''' BeginInit and EndInit so any column and constraint setup is applied as one
        ''' initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spRollTB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Carries the settings of an existing table into this typed table. CaseSensitive, Locale
        ''' and Namespace are copied only when they differ from the owning DataSet's, so a table
        ''' that matches its dataset keeps following the dataset's values instead of pinning its
        ''' own. table.DataSet must not be Nothing, since each comparison reads from it. Settings
        ''' are copied, not rows or columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString, so two CultureInfo objects for the
            ' same culture count as equal.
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
        ''' Deserialization constructor: the base restores the table from info first, then InitVars
        ''' refreshes column state for the restored instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Row count, hidden from property browsers by Browsable(false).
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
        ''' Typed indexer over Rows; the cast succeeds because rows of this table are created by
        ''' NewRowFromBuilder as spRollTBRow. An index outside 0 to Count - 1 makes Rows throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spRollTBRow
            Get
                Return CType(Me.Rows(index),spRollTBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the OnRow overrides below
        ''' with the row already cast to spRollTBRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollTBRowChanging As spRollTBRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollTBRowChanged As spRollTBRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollTBRowDeleting As spRollTBRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spRollTBRowDeleted As spRollTBRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewspRollTBRow; Rows.Add rejects a row that already belongs to
        ''' this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspRollTBRow(ByVal row As spRollTBRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The value array is empty, so assigning it to
        ''' ItemArray sets no columns and each column keeps whatever NewRow gave it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspRollTBRow() As spRollTBRow
            Dim rowspRollTBRow As spRollTBRow = CType(Me.NewRow,spRollTBRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowspRollTBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspRollTBRow)
            Return rowspRollTBRow
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance, so the cast to spRollTBDataTable
        ''' holds; InitVars then runs on the copy so its column state refers to its own columns and
        ''' not to this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As spRollTBDataTable = CType(MyBase.Clone,spRollTBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class here is what makes Clone and other base operations that
            ' build a new table produce spRollTBDataTable rather than a plain DataTable.
            Return New spRollTBDataTable()
        End Function
        
        ''' <summary>
        ''' Hook run from the deserialization constructor and from Clone; with no statements in its
        ''' body, this table keeps no column fields that need refreshing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Run once from the default constructor between BeginInit and EndInit; it declares no
        ''' columns, which is why AddspRollTBRow takes no values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row; it joins the table only once passed to AddspRollTBRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspRollTBRow() As spRollTBRow
            Return CType(Me.NewRow,spRollTBRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow; producing spRollTBRow here is what makes the casts to
            ' spRollTBRow in this class succeed.
            Return New spRollTBRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type it holds, consistent with NewRowFromBuilder.
            Return GetType(spRollTBRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised only when a handler is
            ' attached; spRollTBRowChangedEvent is the event's hidden backing delegate, Nothing
            ' until someone subscribes.
            MyBase.OnRowChanged(e)
            If (Not (Me.spRollTBRowChangedEvent) Is Nothing) Then
                RaiseEvent spRollTBRowChanged(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order for Changing: base first, then the typed event, which is raised before
            ' the change is applied to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.spRollTBRowChangingEvent) Is Nothing) Then
                RaiseEvent spRollTBRowChanging(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' e.Row and e.Action pass through unchanged; only the row is cast to the typed class
            ' before the typed Deleted event is raised.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spRollTBRowDeletedEvent) Is Nothing) Then
                RaiseEvent spRollTBRowDeleted(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting is raised before the row is marked deleted; base first, then the typed
            ' event if anyone subscribed.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spRollTBRowDeletingEvent) Is Nothing) Then
                RaiseEvent spRollTBRowDeleting(Me, New spRollTBRowChangeEvent(CType(e.Row,spRollTBRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespRollTBRow(ByVal row As spRollTBRow)
            ' Rows.Remove deletes the row and accepts the change at once, so the row leaves the
            ' table without a Deleted state to send to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider as the audit table's; only the fixed tableTypeName differs, and the
        ''' DsProGenBo schema is added to xs unless a byte-identical copy is already registered.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value matches the class name, so serialized data maps back to
            ' spRollTBDataTable.
            attribute2.FixedValue = "spRollTBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs holds nothing for the target namespace the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Same byte walk as above: a schema found equal here makes the method
                            ' return without changing xs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs whether the method returns early, throws, or falls through to the Add
                    ' below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when nothing in xs matched, so the dataset schema is registered before the
            ' type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UpdateRatingStageFrmBPAMStaticDataTable
        Inherits TypedTableBase(Of sp_UpdateRatingStageFrmBPAMStaticRow)
        
        ''' <summary>
        ''' Constructor for an empty sp_UpdateRatingStageFrmBPAMStatic table: the name is set, then
        ''' InitClass runs between BeginInit and EndInit, in the same order as the spRollTB table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UpdateRatingStageFrmBPAMStatic"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies an existing table's settings under the same rule as the spRollTB table:
        ''' CaseSensitive, Locale and Namespace only when they differ from the dataset's, Prefix and
        ''' MinimumCapacity in every case. table.DataSet must not be Nothing.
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
        ''' Deserialization constructor: the base restore runs first, then InitVars for the restored
        ''' instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows; a row of another class would make CType throw
        ''' InvalidCastException, and an index outside 0 to Count - 1 makes Rows throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UpdateRatingStageFrmBPAMStaticRow
            Get
                Return CType(Me.Rows(index),sp_UpdateRatingStageFrmBPAMStaticRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed Changing and Changed events for this table; handlers receive the row as
        ''' sp_UpdateRatingStageFrmBPAMStaticRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanging As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UpdateRatingStageFrmBPAMStaticRowChanged As sp_UpdateRatingStageFrmBPAMStaticRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
