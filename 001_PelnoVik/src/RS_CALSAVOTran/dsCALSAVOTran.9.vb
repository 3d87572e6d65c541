' Defines two strongly typed DataTable classes nested in the dsCALSAVOTran DataSet, each giving
' row access, adding, removing and change notification through its own row type. Rows are built
' through NewRowFromBuilder, so the casts in Item, Clone and the event overrides hold for rows
' made by the table itself. The copy constructor takes table-level settings from an existing
' table, and the serialization constructor restores the base state and then calls InitVars.
' GetTypedTableSchema gives XML serialization a schema type for a table and adds the DataSet
' schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class paaDORDAVIOSecurityCalsavoLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOSecurityCalsavoLookUpRow)
        
        ''' <summary>
        ''' Sets the table name and then runs InitClass between BeginInit and EndInit, so any schema
        ''' changes made there are committed together when EndInit runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOSecurityCalsavoLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table from an existing DataTable by copying table-level settings only,
        ''' not rows or columns. The source table must belong to a DataSet, because every comparison
        ''' below reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its DataSet's value.
            ' Otherwise this table keeps following whatever DataSet it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "en-US" on the table
            ' against "de-DE" on the DataSet differ, so the table's locale is copied, while two
            ' equal names leave it unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the serialized table, and InitVars then rebinds any
            ' cached column references to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Row count read straight from Rows, so it includes rows whose state is Deleted
                ' but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOSecurityCalsavoLookUpRow
            Get
                ' An index outside 0 to Count-1 fails inside Rows. The cast succeeds because
                ' NewRowFromBuilder makes every row of this table the typed row class.
                Return CType(Me.Rows(index),paaDORDAVIOSecurityCalsavoLookUpRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOSecurityCalsavoLookUpRowChanging As paaDORDAVIOSecurityCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOSecurityCalsavoLookUpRowChanged As paaDORDAVIOSecurityCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOSecurityCalsavoLookUpRowDeleting As paaDORDAVIOSecurityCalsavoLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOSecurityCalsavoLookUpRowDeleted As paaDORDAVIOSecurityCalsavoLookUpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOSecurityCalsavoLookUpRow(ByVal row As paaDORDAVIOSecurityCalsavoLookUpRow)
            ' Adds a row that was made by NewpaaDORDAVIOSecurityCalsavoLookUpRow; Rows.Add rejects
            ' a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOSecurityCalsavoLookUpRow() As paaDORDAVIOSecurityCalsavoLookUpRow
            ' Creates a row, assigns an empty value array and attaches it, so the caller gets a
            ' row that is already in the table. The zero-length array matches the zero columns
            ' that the empty InitClass leaves this table with.
            Dim rowpaaDORDAVIOSecurityCalsavoLookUpRow As paaDORDAVIOSecurityCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOSecurityCalsavoLookUpRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpaaDORDAVIOSecurityCalsavoLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOSecurityCalsavoLookUpRow)
            Return rowpaaDORDAVIOSecurityCalsavoLookUpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to this
            ' type succeeds. InitVars is then run on the copy so any cached columns refer to the
            ' copy's columns rather than this table's.
            Dim cln As paaDORDAVIOSecurityCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOSecurityCalsavoLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a new empty table of the same type, as in
            ' Clone.
            Return New paaDORDAVIOSecurityCalsavoLookUpDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table caches no column fields, so there is nothing to rebind after
        ''' cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty, so the constructor finishes with a table that has no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOSecurityCalsavoLookUpRow() As paaDORDAVIOSecurityCalsavoLookUpRow
            ' The new row is detached. It joins the table only when it is passed to
            ' AddpaaDORDAVIOSecurityCalsavoLookUpRow.
            Return CType(Me.NewRow,paaDORDAVIOSecurityCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Hook that NewRow calls to create each row, which makes every row of this table the
            ' typed row class.
            Return New paaDORDAVIOSecurityCalsavoLookUpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds, keeping it consistent with
            ' NewRowFromBuilder.
            Return GetType(paaDORDAVIOSecurityCalsavoLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable RowChanged subscribers are told
            ' before the typed event. The Nothing check skips building the event argument object
            ' when no typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOSecurityCalsavoLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOSecurityCalsavoLookUpRowChanged(Me, New paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOSecurityCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged, raised before a change is committed. The typed event is
            ' raised only when a handler is attached.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOSecurityCalsavoLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOSecurityCalsavoLookUpRowChanging(Me, New paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOSecurityCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion, when the row's state is already Deleted, following the base
            ' notification.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOSecurityCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOSecurityCalsavoLookUpRowDeleted(Me, New paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOSecurityCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, following the base notification.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOSecurityCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOSecurityCalsavoLookUpRowDeleting(Me, New paaDORDAVIOSecurityCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOSecurityCalsavoLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOSecurityCalsavoLookUpRow(ByVal row As paaDORDAVIOSecurityCalsavoLookUpRow)
            ' Rows.Remove takes the row out of the table entirely rather than leaving it in
            ' Deleted state, so the removal is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type for this table: a sequence of two wildcard elements plus two
            ' attributes with fixed values, which XML serialization uses through the
            ' XmlSchemaProvider attribute on the class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            ' No data from it is used.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: any number of elements from the XML Schema namespace, from zero up
            ' to Decimal.MaxValue, which stands for unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content when a schema for it is known and accepts
            ' it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: exactly one element from the DataSet diffgram namespace, because
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute carries the DataSet's namespace, and tableTypeName
            ' carries this class's name, so readers can tie the XML back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIOSecurityCalsavoLookUpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs unless the set already holds a byte-identical
            ' schema under the same target namespace, which keeps repeated calls from adding
            ' duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory streams so they can be compared as serialized
                ' bytes rather than object by object.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once. Each candidate in the set for the same
                    ' target namespace is then written to s2 in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier, longer
                        ' schema do not stay behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only on
                        ' equal lengths. For example, 1200 bytes against 1180 bytes moves straight
                        ' on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves each stream positioned at its end, so both are rewound
                            ' before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams in step while bytes agree. The loop stops at
                            ' the first mismatch or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and the type is returned without adding anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return, so both memory streams are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace is absent or no candidate matched byte for byte.
            ' In the second case a further schema with the same target namespace is added beside
            ' the existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOTaxPayerCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTaxPayerCalsavoRow)
        
        ''' <summary>
        ''' Each of these fields holds one DataColumn of this table and is returned unchanged by the
        ''' matching Column property below.
        ''' </summary>
        Private columnqClientCode As Global.System.Data.DataColumn
        
        Private columnqControlPersonCode As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnTIN As Global.System.Data.DataColumn
        
        Private columnReason As Global.System.Data.DataColumn
        
        Private columnReasonDetails As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Same construction order as the first table: name first, then InitClass between
            ' BeginInit and EndInit.
            Me.TableName = "aaDORDAVIOTaxPayerCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from a table that must belong to a DataSet.
            ' CaseSensitive, Locale and Namespace are taken only where they differ from that
            ' DataSet.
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
            ' As in the first table, Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Base state is restored first, and then InitVars rebinds the column fields to the
            ' restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qClientCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column object, so callers can use it in Select filters, in
                ' expressions or for row access by column.
                Return Me.columnqClientCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qControlPersonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqControlPersonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReasonDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted and not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTaxPayerCalsavoRow
            Get
                ' The cast relies on the table creating this row type for its rows. An
                ' out-of-range index fails inside Rows.
                Return CType(Me.Rows(index),aaDORDAVIOTaxPayerCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, carrying the row already cast to
        ''' aaDORDAVIOTaxPayerCalsavoRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTaxPayerCalsavoRowChanging As aaDORDAVIOTaxPayerCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, raised after a change to a row of this table has been
        ''' applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTaxPayerCalsavoRowChanged As aaDORDAVIOTaxPayerCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
