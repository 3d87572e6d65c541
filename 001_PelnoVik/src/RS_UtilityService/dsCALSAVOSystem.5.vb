' Defines several typed DataTable classes nested in the dsCALSAVOSystem DataSet: an XML schema
' export for the transaction list table, a complete typed lookup table for product types that has
' no columns, and the start of a corporate lookup table with two columns. Each table's
' constructors set the table name and run InitClass between BeginInit and EndInit, and rows are
' created through NewRowFromBuilder so that every row is of the table's typed row class. The
' row-change overrides pass each base notification on as a typed event. GetTypedTableSchema builds
' the complex type that XML serialization uses for a table, and it adds the dataset's schema to
' the caller's schema set unless an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml.Schema

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class paaDORDAVIOTransactionCalsavoListDataTable
            Inherits TypedTableBase(Of paaDORDAVIOTransactionCalsavoListRow)
            
            ''' <summary>
            ''' Builds the type as a lax wildcard for any number of XML Schema elements, followed by
            ''' one required diffgram element, with fixed namespace and tableTypeName attributes, so
            ''' the serialized table carries both its schema and its data as a diffgram.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new, empty dataset is created only to read its Namespace and its serializable
                ' schema, so no data from any live dataset reaches the result.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be
                ' absent or appear any number of times, and Lax validates those elements only
                ' where a schema for them is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one
                ' diffgram element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute is fixed to the dataset's namespace, so a reader can match the
                ' serialized table to this dataset's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOTransactionCalsavoListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when the set already holds a schema with the
                ' dataset's target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' is written into s2 so the two can be compared as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared before each candidate is written, so bytes left over
                            ' from a longer earlier candidate cannot change its length or its
                            ' contents.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte walk for most candidates: for
                            ' example, a 1200-byte s1 and a 1180-byte s2 are passed over at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; the walk stops at the
                                ' end of s1 or when ReadByte returns different values, and the
                                ' loop body stays empty because all the work happens in the
                                ' condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the walk ends at the end of s1, the existing schema counts
                                ' as the same one and the type is returned without changing the
                                ' set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released both on the early
                        ' return inside the loop and when writing a schema throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no candidate passed the
                ' comparison, so the dataset schema is added before the type that depends on it is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class paaDORDAVIOProductTypeCalsavoLookUpDataTable
            Inherits TypedTableBase(Of paaDORDAVIOProductTypeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Column setup in InitClass runs between BeginInit and EndInit so the table treats it
            ''' as one initialization; InitClass is empty here, so the table is created with no
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOProductTypeCalsavoLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table from an untyped one, such as the table a dataset read from
            ''' serialized data; table.DataSet must not be Nothing, because the comparisons below
            ''' read its properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its dataset, so a table that simply inherited the dataset's value keeps
                ' inheriting it; for example, a table with locale fr-FR in an en-US dataset keeps
                ' fr-FR.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two separate CultureInfo
                ' objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' dataset-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The deserialization constructor lets the base class restore the table from info,
                ' and then InitVars runs against the restored table; InitVars is empty for this
                ' table.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOProductTypeCalsavoLookUpRow
                Get
                    ' An index outside the Rows range throws from the underlying collection, and
                    ' the cast holds because every row this table builds comes from
                    ' NewRowFromBuilder.
                    Return CType(Me.Rows(index),paaDORDAVIOProductTypeCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the OnRow overrides further down, each
            ''' after the matching base notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOProductTypeCalsavoLookUpRowChanging As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOProductTypeCalsavoLookUpRowChanged As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOProductTypeCalsavoLookUpRowDeleting As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOProductTypeCalsavoLookUpRowDeleted As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOProductTypeCalsavoLookUpRow(ByVal row As paaDORDAVIOProductTypeCalsavoLookUpRow)
                ' The row should come from NewpaaDORDAVIOProductTypeCalsavoLookUpRow on this
                ' table, because Rows.Add rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOProductTypeCalsavoLookUpRow() As paaDORDAVIOProductTypeCalsavoLookUpRow
                Dim rowpaaDORDAVIOProductTypeCalsavoLookUpRow As paaDORDAVIOProductTypeCalsavoLookUpRow = CType(Me.NewRow,paaDORDAVIOProductTypeCalsavoLookUpRow)
                ' The value array is empty because the table has no columns, so the row is added
                ' without setting any values.
                Dim columnValuesArray() As Object = New Object() {}
                rowpaaDORDAVIOProductTypeCalsavoLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOProductTypeCalsavoLookUpRow)
                Return rowpaaDORDAVIOProductTypeCalsavoLookUpRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates the copy through CreateInstance, which is why the cast to
                ' this class holds; InitVars is then called so any column fields would refer to
                ' the clone's own columns.
                Dim cln As paaDORDAVIOProductTypeCalsavoLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOProductTypeCalsavoLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what makes Clone and the base DataTable
                ' produce this table type rather than a plain DataTable.
                Return New paaDORDAVIOProductTypeCalsavoLookUpDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOProductTypeCalsavoLookUpRow() As paaDORDAVIOProductTypeCalsavoLookUpRow
                ' NewRow goes through NewRowFromBuilder, so the cast holds; the returned row is
                ' detached until it is passed to Rows.Add.
                Return CType(Me.NewRow,paaDORDAVIOProductTypeCalsavoLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a new row, so every row of the table is
                ' of the typed row class.
                Return New paaDORDAVIOProductTypeCalsavoLookUpRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, so the typed row class is used
                ' wherever the base table creates arrays or instances of rows.
                Return GetType(paaDORDAVIOProductTypeCalsavoLookUpRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first, so handlers of the ordinary RowChanged event
                ' see the change before subscribers of the typed event do.
                MyBase.OnRowChanged(e)
                ' The typed event carries the same row and action as the base event args; raising
                ' it with no subscribers does nothing.
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowChanged(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The typed changing event is raised from inside the change, before the row takes
                ' its new values.
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowChanging(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The deleted event is raised after the base notification, when the row has
                ' already been marked as deleted.
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The deleting event fires before the delete completes, so a typed handler still
                ' sees the row's current values.
                RaiseEvent paaDORDAVIOProductTypeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOProductTypeCalsavoLookUpRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOProductTypeCalsavoLookUpRow(ByVal row As paaDORDAVIOProductTypeCalsavoLookUpRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so no pending delete is left for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema export as in paaDORDAVIOTransactionCalsavoListDataTable, with this class's name
            ''' as the fixed tableTypeName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' As in the other export, a new dataset is built on every call only to read its
                ' Namespace and schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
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
                attribute2.FixedValue = "paaDORDAVIOProductTypeCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The same duplicate check applies: the set is left unchanged when an existing
                ' schema under the dataset's target namespace passes the byte comparison below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together in the loop condition, and the
                                ' loop ends at the end of s1 or at the first pair of differing
                                ' bytes.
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
                ' Reached when no existing schema passed the comparison, so the dataset schema is
                ' added alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Inherits TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            
            ''' <summary>
            ''' Backing field returned unchanged by qTrnCodeColumn.
            ''' </summary>
            Private columnqTrnCode As DataColumn
            
            ''' <summary>
            ''' Backing field returned unchanged by TrnDescColumn.
            ''' </summary>
            Private columnTrnDesc As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The constructor follows the same pattern as the lookup table above: it names the
                ' table, then runs InitClass between BeginInit and EndInit.
                Me.TableName = "paaDORDAVIOTransactionCalsavoCorpLookUp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' As in the lookup table, CaseSensitive, Locale and Namespace are copied only when
                ' the source differs from its dataset, which must not be Nothing.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the table from info first, so InitVars runs
                ' against the columns that were restored.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    ' The column object is returned as is, so callers can use it to index rows or
                    ' build expressions without looking the column up by name.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Get
                    ' The cast relies on rows of this table being created as the typed row class.
                    Return CType(Me.Rows(index),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events mirror the ones on the product-type lookup table, with this
            ''' table's row type in their event arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
