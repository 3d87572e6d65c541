' Defines typed DataTable classes nested in the DsProAgyBo DataSet, each giving typed access to
' its rows and describing itself to XML serialization. Each shown GetTypedTableSchema builds a
' complex type from two wildcard sequences plus two fixed attributes, and makes sure the dataset's
' own schema sits in the caller's XmlSchemaSet by comparing serialized bytes before adding it.
' sp_ChangeAgentCodeDataTable sends adds, removals and row notifications through the base
' DataTable, and raises a matching typed event after each base handler has run.
' _AgentLicenseInfoCalsavoDataTable keeps one DataColumn field per column and hands each out
' through a read-only property.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pGetTranAgentCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetTranAgentCodeRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table and registers the dataset schema in xs as
            ''' a side effect. The same type object is returned whether the schema was already
            ''' present or was just added, so callers can rely only on xs holding a byte-identical
            ''' copy afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is made here only so its Namespace and serializable
                ' schema can be read; nothing else uses it.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace, where Decimal.MaxValue stands for unbounded; Lax means they are
                ' validated only when a declaration for them is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard sets MinOccurs to 1 and leaves MaxOccurs at its default of
                ' 1, so exactly one diffgram-namespace element must follow the schema content.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the dataset namespace and the table type name, so a
                ' reader of the XML can tell which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetTranAgentCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Everything from here on only decides whether dsSchema must be added to xs; the
                ' type built above is already complete.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this target namespace, the byte comparison is
                ' skipped and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate from xs is
                        ' then written into s2, so each comparison works on serialized bytes, not
                        ' on object identity.
                        dsSchema.Write(s1)
                        ' Only schemas already registered under the same target namespace are
                        ' candidates; schemas for other namespaces are never compared.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write makes sure leftover bytes from a
                            ' longer earlier candidate do not inflate the length or the content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of a different size is
                            ' rejected without reading any bytes. For example, a 10-byte s1
                            ' against a 12-byte candidate goes straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the writes above left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of
                                ' unequal bytes or when s1 runs out; the loop body is empty
                                ' because ReadByte both reads and advances.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the schema again. With two identical
                                ' 10-byte streams the loop runs ten times, Position becomes 10,
                                ' equal to Length, and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every way out, including the
                        ' early Return inside the loop and any exception thrown while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' dataset schema is then added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_ChangeAgentCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ChangeAgentCodeRow)
            
            ''' <summary>
            ''' The table name is set before InitClass, and InitClass runs between BeginInit and
            ''' EndInit so its setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ChangeAgentCode"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table: name, Prefix and MinimumCapacity always, but
            ''' CaseSensitive, Locale and Namespace only when the source differs from its own
            ''' DataSet. Values left untouched keep following whatever DataSet this table joins. For
            ''' example, a source with CaseSensitive True under a DataSet with False passes True on,
            ''' while False under False is not copied. The source must belong to a DataSet, because
            ''' table.DataSet is dereferenced for every comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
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
            ''' Deserialization constructor: the base restores schema and rows from info, and
            ''' InitVars runs afterwards so any cached column references point at the restored
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from property browsers; the value is simply Rows.Count, including rows marked
            ''' as deleted but not yet accepted.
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
            ''' The cast always succeeds for rows created by this table, because NewRowFromBuilder
            ''' produces sp_ChangeAgentCodeRow; an index out of range is rejected by the Rows
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ChangeAgentCodeRow
                Get
                    Return CType(Me.Rows(index),sp_ChangeAgentCodeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four events is raised by the matching OnRow override below, after the
            ''' base DataTable event for the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowChanging As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowChanged As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowDeleting As sp_ChangeAgentCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ChangeAgentCodeRowDeleted As sp_ChangeAgentCodeRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from Newsp_ChangeAgentCodeRow; Rows.Add rejects a row that
            ''' already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ChangeAgentCodeRow(ByVal row As sp_ChangeAgentCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a row in one step; assigning an empty ItemArray sets no column
            ''' values, so the row keeps whatever defaults its columns have.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ChangeAgentCodeRow() As sp_ChangeAgentCodeRow
                Dim rowsp_ChangeAgentCodeRow As sp_ChangeAgentCodeRow = CType(Me.NewRow,sp_ChangeAgentCodeRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_ChangeAgentCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_ChangeAgentCodeRow)
                Return rowsp_ChangeAgentCodeRow
            End Function
            
            ''' <summary>
            ''' Base Clone builds the copy through CreateInstance and copies the schema, so the cast
            ''' to this type holds; InitVars must run on the copy afterwards so its column
            ''' references point at its own columns, not at this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_ChangeAgentCodeDataTable = CType(MyBase.Clone,sp_ChangeAgentCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone produce this typed class instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_ChangeAgentCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization to rebind column fields; this table
            ''' keeps none, so there is nothing to rebind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it does not join the table until
            ''' passed to Addsp_ChangeAgentCodeRow or Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_ChangeAgentCodeRow() As sp_ChangeAgentCodeRow
                Return CType(Me.NewRow,sp_ChangeAgentCodeRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row this table creates is a
            ''' sp_ChangeAgentCodeRow, which the casts in Item, Newsp_ChangeAgentCodeRow and the
            ''' event overrides depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_ChangeAgentCodeRow(builder)
            End Function
            
            ''' <summary>
            ''' The base uses this type when it builds typed row arrays, so arrays returned by
            ''' methods such as Select hold sp_ChangeAgentCodeRow elements.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_ChangeAgentCodeRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first so the plain RowChanged event and its listeners see the
            ''' change before the typed event fires; e.Action is passed on unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_ChangeAgentCodeRowChanged(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: base RowChanging first, then the typed event with the
            ''' cast row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_ChangeAgentCodeRowChanging(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a delete has gone through; the row passed on is in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_ChangeAgentCodeRowDeleted(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a delete goes through, with the base RowDeleting event fired first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_ChangeAgentCodeRowDeleting(Me, New sp_ChangeAgentCodeRowChangeEvent(CType(e.Row,sp_ChangeAgentCodeRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ''' delete remains for a later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_ChangeAgentCodeRow(ByVal row As sp_ChangeAgentCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProAgyBo = New DsProAgyBo()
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
                attribute2.FixedValue = "sp_ChangeAgentCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is produced from a fresh instance, so every table type in
                ' DsProAgyBo compares against the same serialized schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                            ' A candidate of a different serialized length can never match, so
                            ' byte-by-byte reading happens only when lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Finishing the read at the end of s1 ends the method early,
                                ' leaving xs unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed whether the method returns from inside
                        ' the loop, falls through or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the dataset schema when nothing under its target namespace compared equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentLicenseInfoCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentLicenseInfoCalsavoRow)
            
            ''' <summary>
            ''' Each column field backs the ...Column property of the same name below, which hands
            ''' it out unchanged, so callers reach a column without a lookup by name.
            ''' </summary>
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnLicenseType As Global.System.Data.DataColumn
            
            Private columnLicenseNo As Global.System.Data.DataColumn
            
            Private columnEffectiveDate As Global.System.Data.DataColumn
            
            Private columnSuspendedDate As Global.System.Data.DataColumn
            
            Private columnRenewalDate As Global.System.Data.DataColumn
            
            Private columnTerminationDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Same order as the other typed tables: name first, then InitClass between BeginInit
            ''' and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentLicenseInfoCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same rules as the sp_ChangeAgentCodeDataTable copy constructor: only settings where
            ''' the source differs from its DataSet are copied, and the source table must belong to
            ''' a DataSet.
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
            ''' The base restores columns and rows from info; InitVars then runs so the column
            ''' fields above refer to those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored DataColumn itself, so changes made through it, such as to its
            ''' caption or default value, apply to the table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicenseType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLicenseNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SuspendedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSuspendedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RenewalDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRenewalDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TerminationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTerminationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, deleted-but-unaccepted rows included.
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
            ''' Raised for rows of this table only. Handlers receive the row already typed as
            ''' _AgentLicenseInfoCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowChanging As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same handler type as the Changing event, so one handler method can be
            ''' attached to any of the four row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowChanged As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowDeleting As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLicenseInfoCalsavoRowDeleted As _AgentLicenseInfoCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
