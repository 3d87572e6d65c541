' Holds the transaction lookup table, which maps a code of up to two characters to a description
' of up to thirty, plus the start of the sp_DynamicSQL table class. The lookup table's schema
' comes from InitClass, which creates both columns and makes qTrnCode a unique, non-null primary
' key. InitVars re-reads those columns by name after cloning or deserialization, so the typed
' column fields stay bound to the live columns. The base row events are overridden to re-raise
' typed events carrying the typed row. GetTypedTableSchema describes the table for XML
' serialization and adds the dataset schema to the caller's set unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            
            ''' <summary>
            ''' Adds a row the caller has already built, normally with
            ''' NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow. Rows.Add throws if the row belongs to
            ''' another table, if a non-null column is empty, or if its qTrnCode duplicates an
            ''' existing one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal qTrnCode As String, ByVal TrnDesc As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow As paaDORDAVIOTransactionCalsavoCorpLookUpRow = CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                ' Array order must match the column order set in InitClass, qTrnCode then TrnDesc.
                ' For example ("AB", "Deposit") fills the code and the description. A code of
                ' three characters breaks the MaxLength of 2 and is rejected.
                Dim columnValuesArray() As Object = New Object() {qTrnCode, TrnDesc}
                rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow.ItemArray = columnValuesArray
                ' Adding checks the unique key, so a second "AB" throws here and the row is not
                ' added.
                Me.Rows.Add(rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow)
                Return rowpaaDORDAVIOTransactionCalsavoCorpLookUpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrnCode(ByVal qTrnCode As String) As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                ' Rows.Find searches on the primary key, which is qTrnCode because InitClass
                ' passes true when it creates Constraint1. It returns Nothing when no row has that
                ' code.
                Return CType(Me.Rows.Find(New Object() {qTrnCode}),paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the columns and constraints but not this class's column
                ' fields. InitVars binds them to the copied columns, or typed access on the clone
                ' would find Nothing.
                Dim cln As paaDORDAVIOTransactionCalsavoCorpLookUpDataTable = CType(MyBase.Clone,paaDORDAVIOTransactionCalsavoCorpLookUpDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it clones or copies, so the new table is of this
                ' typed class and not a plain DataTable.
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A table whose columns have other names leaves the
                ' field as Nothing.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Builds the schema from nothing, as the first set-up of a new table. Tables
                ' restored from serialized data use InitVars instead, because their columns
                ' already exist.
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                ' The final true makes qTrnCode the primary key, which FindByqTrnCode needs in
                ' order to search.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                ' Codes of up to two characters are accepted. Longer values throw when they are
                ' assigned.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                ' TrnDesc is also required and is capped at 30 characters.
                Me.columnTrnDesc.MaxLength = 30
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOTransactionCalsavoCorpLookUpRow() As paaDORDAVIOTransactionCalsavoCorpLookUpRow
                ' Returns a detached row with this table's columns. It must be filled and then
                ' added with AddpaaDORDAVIOTransactionCalsavoCorpLookUpRow before it is part of
                ' the table.
                Return CType(Me.NewRow,paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow. Returning the typed row here lets callers cast
                ' NewRow's result to paaDORDAVIOTransactionCalsavoCorpLookUpRow.
                Return New paaDORDAVIOTransactionCalsavoCorpLookUpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it creates typed row arrays.
                Return GetType(paaDORDAVIOTransactionCalsavoCorpLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers on the untyped RowChanged event fire
                ' before the typed event. The Nothing check skips building event arguments when no
                ' one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanged(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but it runs before the change is applied to the
                ' row.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowChanging(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, with the action passed through
                ' from the base event.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleted(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOTransactionCalsavoCorpLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOTransactionCalsavoCorpLookUpRowDeleting(Me, New paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOTransactionCalsavoCorpLookUpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOTransactionCalsavoCorpLookUpRow(ByVal row As paaDORDAVIOTransactionCalsavoCorpLookUpRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending deletion remains to be saved later.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type is a sequence of any number of XML Schema elements followed by
                ' exactly one DiffGram element, both checked laxly. Two fixed attributes carry the
                ' dataset namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its namespace and its serializable
                ' schema.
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
                attribute2.FixedValue = "paaDORDAVIOTransactionCalsavoCorpLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold a schema with the same target namespace. In that
                ' case each one is compared with this dataset's schema to avoid adding a
                ' duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once. Each candidate is written into s2,
                        ' which is reset to empty before every write.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas of a
                            ' different size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema counts as already
                                ' present and the type is returned without adding anything. For
                                ' two identical 500-byte streams, the position reaches 500 here.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in every case, including the early return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when no schema with this namespace exists, or when none of the candidates
                ' matched.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the schema is built. BeginInit and EndInit wrap
                ' InitClass so that column and constraint set-up is treated as one initialization.
                Me.TableName = "sp_DynamicSQL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the table differs
                ' from its dataset. Otherwise these settings keep following whatever dataset holds
                ' this table. Locales are compared by their names.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only binds the column fields to them and builds nothing new.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until their changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_DynamicSQLRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows.
                    Return CType(Me.Rows(index),sp_DynamicSQLRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. Their handlers receive sp_DynamicSQLRow
            ''' instead of a plain DataRow.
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
