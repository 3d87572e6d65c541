' Keeps an in-memory lookup table of transaction codes and their descriptions, plus the start of a
' second table named sp_DynamicSQL, both nested in the dsCALSAVOSystem DataSet. InitClass builds
' the columns and makes qTrnCode the primary key. InitVars points the column fields back at
' existing columns after cloning or deserialization. NewRowFromBuilder makes every new row the
' typed row class, which is why the casts in Add, Find and NewRow succeed. The row-event overrides
' pass base DataTable notifications on as typed events, and GetTypedTableSchema supplies the XML
' schema used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            
            ''' <summary>
            ''' These four events are raised only from the OnRowChanging, OnRowChanged,
            ''' OnRowDeleting and OnRowDeleted overrides below, always after the base DataTable
            ''' handling has run, and they carry the row already cast to the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made earlier, for example by
            ''' NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow. Rows.Add applies the table
            ''' constraints, so a row whose qTrnCode matches an existing row throws a
            ''' ConstraintException, and a row with a null code or description is refused.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it, so the caller gets the
            ''' attached row without a separate NewRow and Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal qTrnCode As String, ByVal TrnDesc As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Dim rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow As paaDORDAVIOTransactionCalsavoCorpLookUpRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                ' The array order must match the column order set up in InitClass: code first,
                ' then description. For example, values ("AB", "Deposit") put "AB" in qTrnCode and
                ' "Deposit" in TrnDesc; swapping them would store the description under the key
                ' column.
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc}
                ' Assigning ItemArray checks each value against its column, so a code longer than
                ' two characters, such as "ABC", is refused before the row is ever added.
                rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Return rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches on the primary key, which InitClass sets to qTrnCode. It returns
            ''' Nothing when no row has that code, so callers must check for Nothing before using
            ''' the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance made by CreateInstance, but
            ''' the typed column fields of that copy are not yet set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
                ' Without this call the clone's column fields would stay unset, and any typed
                ' column access on the clone would fail.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base DataTable create copies of this same typed class rather than a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up columns that already exist by name and stores them in the fields. It
            ''' creates nothing, so it suits a table whose columns came from cloning or
            ''' deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            End Sub
            
            ''' <summary>
            ''' Builds the schema on a new table. It is the only place in this class where the
            ''' columns, key and limits are created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                ' The final True makes this unique constraint the primary key, which Rows.Find in
                ' FindByqTrnCode relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
                ' The code is required, unique, and at most two characters; the description is
                ' required and at most thirty characters. So "A1" with "Cash deposit" is accepted,
                ' while an empty description is refused because DBNull is not allowed.
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. It is not part of Rows until it is
            ''' passed to AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow() As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row the table creates is a
            ''' paaDORDAVIOTransactionCalsavoCorpLookUpRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            ''' <summary>
            ''' Runs the base notification first. The typed event is raised only when the backing
            ''' event field has handlers, so no typed event object is created when nobody listens.
            ''' The other three overrides follow the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove removes the row from the collection outright rather than marking it
            ''' Deleted, so no deleted-row entry remains for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. It returns a complex type that accepts
            ''' the DataSet schema and a diffgram, and it makes sure the DataSet's schema is in the
            ''' given set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: any number of elements from the XML Schema namespace, zero
                ' included, to carry the DataSet's schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: one element from the DataSet diffgram namespace, since
                ' MaxOccurs stays at its default of 1. It holds the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and this table's type name, so a
                ' reader can match the XML to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOTransactionCalsavoCorpLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be in the set. The loop
                ' below looks for a byte-for-byte identical one, so the same schema is not added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate schema, so it is emptied first.
                            ' Otherwise bytes from the previous candidate would remain and break
                            ' the length comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips schemas that cannot match without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams byte by byte and stops at the end of s1 or at
                                ' the first difference. For example, with identical 500-byte
                                ' streams the loop ends at position 500, which the next check
                                ' treats as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The end of s1 was reached with every byte equal, so an identical
                                ' schema already exists. The type is returned without adding
                                ' dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both streams on every exit, including the early Return inside the
                        ' loop and any exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no identical schema was found, so the
                ' DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_DynamicSQLDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_DynamicSQLRow)
            
            ''' <summary>
            ''' Builds a new empty table. BeginInit and EndInit enclose InitClass so the columns and
            ''' constraints are set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_DynamicSQL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows. It
            ''' reads table.DataSet, so the source table must belong to a DataSet or this throws.
            ''' Case sensitivity, locale and namespace are copied only when the table overrides the
            ''' DataSet value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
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
            ''' Used during deserialization. The base constructor restores the columns from the
            ''' serialized data, and InitVars then binds the typed column fields to those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from property browsers. It returns the same number as Rows.Count.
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
            ''' Gives typed access by position. An index outside 0 to Count minus 1 throws from Rows
            ''' before the cast runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_DynamicSQLRow
                Get
                    Return CType(Me.Rows(index),sp_DynamicSQLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events for sp_DynamicSQL rows. A handler gets the
            ''' row as an sp_DynamicSQLRow, so it needs no cast of its own.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_DynamicSQLRowChanging As sp_DynamicSQLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_DynamicSQLRowChanged As sp_DynamicSQLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_DynamicSQLRowDeleting As sp_DynamicSQLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_DynamicSQLRowDeleted As sp_DynamicSQLRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
