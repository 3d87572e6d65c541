' Defines typed tables inside a DataSet: one whose rows carry a single read-only text column of at
' most six characters, and the start of a second table for a fee accrual journal result. Each
' table creates its own typed rows through NewRow and NewRowFromBuilder. Each also keeps a field
' bound to its column, which InitVars must refresh after cloning or deserialization. The base
' DataTable row events are repeated as typed events that carry the typed row. GetTypedTableSchema
' supplies the XML schema used when a table is serialized, and adds the owning DataSet's schema to
' the caller's schema set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class sp_GetGLItemCodeDataTable
            Inherits TypedTableBase(Of sp_GetGLItemCodeRow)
            
            ''' <summary>
            ''' The four typed events repeat the base row-change notifications. They fire from the
            ''' On... overrides below after the base table has raised its own untyped events, so
            ''' handlers of both kinds see the same row and action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanging As sp_GetGLItemCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanged As sp_GetGLItemCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleting As sp_GetGLItemCodeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleted As sp_GetGLItemCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that is already built. The row should come from Newsp_GetGLItemCodeRow so
            ''' that it belongs to this table, because DataRowCollection.Add rejects a row that
            ''' belongs to another table or has already been added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, and returns it so the caller can keep a
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetGLItemCodeRow(ByVal qGLCode As String) As sp_GetGLItemCodeRow
                ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row
                ' succeeds.
                Dim rowsp_GetGLItemCodeRow As sp_GetGLItemCodeRow = CType(Me.NewRow,sp_GetGLItemCodeRow)
                ' The array order must match the column order set up in InitClass; with one
                ' column, the single value lands in qGLCode.
                Dim columnValuesArray() As Object = New Object() {qGLCode}
                ' ItemArray checks each value against its column. A code longer than MaxLength,
                ' for example seven characters "ABCDEFG" against the limit of six, raises an
                ' exception here, and the row is never added.
                rowsp_GetGLItemCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetGLItemCodeRow)
                Return rowsp_GetGLItemCodeRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ''' but the column field on that copy is still unset. InitVars rebinds it by name before
            ''' the copy is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetGLItemCodeDataTable = CType(MyBase.Clone,sp_GetGLItemCodeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Must return this exact type, because the cast in Clone relies on the new instance
            ''' being this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetGLItemCodeDataTable()
            End Function
            
            ''' <summary>
            ''' Points the column field at the column already in the Columns collection, for cases
            ''' where columns exist but the field is unset, as after cloning. If no column named
            ''' qGLCode exists, the field becomes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqGLCode = MyBase.Columns("qGLCode")
            End Sub
            
            ''' <summary>
            ''' Creates the single column with mapping Element, so it is written as a child element
            ''' in XML, and makes it read-only with a six-character limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqGLCode = New DataColumn("qGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' The column is added before ReadOnly and MaxLength are set. Both settings act on
                ' the column object, so they still apply once it is in the collection.
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnqGLCode.ReadOnly = true
                Me.columnqGLCode.MaxLength = 6
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema; it is not in Rows until it is passed
            ''' to Addsp_GetGLItemCodeRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetGLItemCodeRow() As sp_GetGLItemCodeRow
                Return CType(Me.NewRow,sp_GetGLItemCodeRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, which is how rows of this table
            ''' become the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetGLItemCodeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetGLItemCodeRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides calls the base method first so the untyped event still
            ''' fires. It then raises the typed event only when at least one handler is attached,
            ''' checked through the event's hidden backing field, so no event argument object is
            ''' created when nobody listens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetGLItemCodeRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row holds because NewRowFromBuilder makes rows of this table
                    ' the typed class.
                    RaiseEvent sp_GetGLItemCodeRowChanged(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetGLItemCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowChanging(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetGLItemCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleted(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetGLItemCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleting(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' deleted, so no pending deletion is kept for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the schema provider for the table, building the XML schema type used when it
            ''' is serialized through XmlSerializer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' which is where an inline schema can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' which holds the row data together with its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes tell a reader which dataset namespace and which typed
                ' table class the serialized content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetGLItemCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is added to the caller's set only once. When the set
                ' already holds schemas under the same target namespace, each one is compared with
                ' this schema before anything is added.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Writing both schemas to memory streams turns the comparison into a byte
                        ' comparison of their serialized text.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is truncated before
                            ' each write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so only streams of equal
                            ' length are compared byte by byte. For example, 500 bytes against 480
                            ' bytes skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together. It stops either at the
                                ' end of s1 or at the first pair of bytes read that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding a second copy of the schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early,
                        ' falls through or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from the set or no candidate matched; the
                ' dataset's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
            Inherits TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
            
            ''' <summary>
            ''' Sets the table name used in XML and in the DataSet's table collection. It then
            ''' builds the columns between BeginInit and EndInit, so the setup is treated as a
            ''' single initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualJournalPMEOM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and sizing settings from an existing table. That table must belong to
            ''' a DataSet, because its DataSet property is read directly, and a table with no
            ''' DataSet raises a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet. Otherwise they are left alone, so they keep following
                ' whatever DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their name text, so two culture objects for the same
                ' culture count as equal.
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
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' info, and InitVars then runs against the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Browsable false keeps the property out of designer property grids. Because it reads
            ''' Rows.Count directly, the count includes rows marked deleted that have not yet been
            ''' accepted.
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
            ''' Returns the row at a zero-based position in Rows. An index outside 0 to Count minus
            ''' 1 raises an exception from the collection; for example, with 3 rows the valid
            ''' indexes are 0, 1 and 2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalPMEOMRow
                Get
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalPMEOMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events for this table, following the same four phases as the base
            ''' DataTable events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanging As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanged As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleting As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleted As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by this table. The collection rejects a row that belongs to
            ''' another table or has already been added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
