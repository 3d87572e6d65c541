' Defines part of the typed DataSet dsCALSAVOAccounting. It has an XML schema provider for one
' table, a complete typed table with two required string columns, and the constructors and change
' events of a third table. Each table builds its columns once in InitClass during construction and
' caches them in fields. InitVars rebinds those fields by name when the columns come from
' somewhere else, such as deserialization or cloning. Rows the tables create pass through
' NewRowFromBuilder, which the typed casts rely on. Each GetTypedTableSchema returns the table's
' XML type and adds the dataset schema to the caller's set unless a matching copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAGLMapLibraryCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
            
            ''' <summary>
            ''' Gives XML serialization the complex type that stands for this table and makes sure
            ''' the dataset's full schema is present in xs. The returned type is the same whether or
            ''' not the dataset schema had to be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' A new dataset instance exists only to supply the namespace for the fixed
                ' attribute and the full dataset schema used further down.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' The first particle allows zero or more elements from the XML Schema namespace,
                ' with lax validation, which leaves room for an inline schema ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                ' The second particle requires at least one element from the diffgram namespace;
                ' MaxOccurs keeps its default of 1, so exactly one such element is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The two fixed attributes tie the type to this dataset's namespace and to the
                ' table class name, so a reader of the schema can tell which typed table it
                ' describes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGLMapLibraryCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema is added at most once per matching copy. If xs already holds schemas
                ' with the same target namespace, each one is serialized and compared with this
                ' one before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is filled once with this schema's bytes. s2 is cleared and refilled
                        ' for every candidate, so no bytes from an earlier candidate are left
                        ' behind.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates of equal length get the byte-by-byte scan; a
                            ' different length cannot match, and the loop moves on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or right
                                ' after the first pair of bytes that differ. The loop has no body
                                ' because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan has reached the end of s1, the schema counts as
                                ' already present, so the type is returned without adding a second
                                ' copy.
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
                ' Reached when no candidate shares the target namespace or none matched. For
                ' example, the first table serialized adds the schema here; a later table of the
                ' same dataset writes identical bytes and returns earlier instead.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            
            ''' <summary>
            ''' Cached qBankAccNo column. InitClass sets it on normal construction, and InitVars
            ''' sets it after deserialization or Clone; qBankAccNoColumn returns it without a lookup
            ''' by name.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached BankGL column, kept in step with columnqBankAccNo by the same two methods.
            ''' </summary>
            Private columnBankGL As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty standalone table with both columns. BeginInit and EndInit bracket
            ''' InitClass, so the columns and their limits are set while the table is in
            ''' initialization mode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectBankGL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another DataTable. No columns are created
            ''' here, and the column fields are left unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source must belong to a DataSet, because table.DataSet is read without a
                ' check. CaseSensitive, Locale and Namespace are copied only where the source
                ' overrides its DataSet's value; otherwise this table keeps following whichever
                ' DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, en-US on both the table and
                ' its DataSet counts as no override, and Locale is left alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart checked here, so
                ' they are always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base restores the columns and rows from
            ''' info, and InitClass does not run on this path, so InitVars must rebind the column
            ''' fields or they stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count, which includes rows marked Deleted until changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException outside 0 to Count - 1. The cast
                    ' holds because rows are created through NewRowFromBuilder.
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events carry the row already cast to
            ''' paaDORDAVIOBankAccountCalsavoSelectBankGLRow together with the DataRowAction. The On
            ''' overrides below raise them after the matching base DataTable event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow. A row
            ''' that already belongs to any table cannot be added again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal qBankAccNo As String, ByVal BankGL As String) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                ' Creates, fills and adds a row in one call.
                Dim rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow As paaDORDAVIOBankAccountCalsavoSelectBankGLRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankGL}
                ' Values go in column order, qBankAccNo first and then BankGL, so swapped
                ' arguments land in the wrong columns. Both columns reject DBNull and enforce
                ' their MaxLength, so a 21-character qBankAccNo or a 7-character BankGL makes this
                ' call throw instead of returning a row.
                rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                Return rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows into an instance obtained from
                ' CreateInstance. InitVars then points the clone's fields at the clone's own
                ' columns by name, not at this table's columns.
                Dim cln As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed table instead of a plain
                ' DataTable.
                Return New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and a missing name yields Nothing rather than an
                ' error. These names must therefore match the ones InitClass and any serialized
                ' schema use.
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankGL = MyBase.Columns("BankGL")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element of the row in XML, not
                ' as an attribute.
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                ' Both columns are required and length-capped: qBankAccNo holds up to 20
                ' characters and BankGL up to 6. Violations surface as exceptions when a value is
                ' set or a row is added.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 6
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow() As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
                ' Returns a detached row that has this table's columns but stays out of Rows until
                ' it is passed to AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.
                Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Rows created by NewRow come from here, which is what makes the casts to
                ' paaDORDAVIOBankAccountCalsavoSelectBankGLRow in this class succeed.
                Return New paaDORDAVIOBankAccountCalsavoSelectBankGLRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base, which uses it when it builds arrays of
                ' rows, such as the result of Select.
                Return GetType(paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanged event fires first. The typed event is raised only when
                ' handlers are attached, which is checked through the backing field VB creates for
                ' the event, so no event arguments are built otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed, so an exception thrown by a handler here
                ' cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs after the row is marked Deleted. Its current values can no longer be read
                ' there; only the original version is available.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion takes effect, while the row's current values are still
                ' readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted. No pending delete is left for a later update to a data source; the
                ' row's Delete method marks it instead.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the same schema type as the other table's provider. This is the method named
            ''' by this class's XmlSchemaProviderAttribute, and only the tableTypeName value
            ''' differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' Names this table class; it is the only value in this method that differs from
                ' the other table's copy.
                attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Runs the same duplicate check as above: serialize, compare with each schema of
                ' the same target namespace, and add only when none matched.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                                
                                ' Stops at the end of s1 or just after the first differing byte;
                                ' ReadByte does the advancing.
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
                ' Reached when no existing schema matched, so the dataset schema joins xs here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            
            ''' <summary>
            ''' Raised with the row cast to paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow. Handlers can
            ''' rely on that row type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Raised like the Changing event above, but after the change has been committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Builds the empty table named paaDORDAVIOBankAccCalsavoLookupByPaymentEntity. Its
            ''' columns are set up by InitClass between BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntity"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Follows the same copy rules as the other table: the source must belong to a
                ' DataSet, and settings are copied only where the source overrides it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Always copied, as in the other table's constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' InitClass does not run here, so InitVars rebinds this table's column fields
                ' after the base restores the serialized columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
        End Class
        
    End Class
    
End Namespace
