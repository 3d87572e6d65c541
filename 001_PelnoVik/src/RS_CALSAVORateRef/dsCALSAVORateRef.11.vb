' Defines typed DataTable classes nested in the dsCALSAVORateRef DataSet. The first table holds
' rows of a read-only ValueDate and a required benchmark string of at most 20 characters. It
' offers typed indexing, adding, removing and cloning, and it re-raises the base row events as
' typed events. InitClass builds the columns when a table is first built, while InitVars only
' re-points the column fields at columns that already exist, after a clone or deserialization.
' GetTypedTableSchema describes the table for XML serialization and registers the DataSet's schema
' in the caller's schema set unless a byte-identical copy is already there. The
' spGetPivotBenchmarkData table adds constructors for new, copied and deserialized instances, plus
' a count, an indexer and typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexIndexTrnGetLastUploadDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexIndexTrnGetLastUploadDateRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexIndexTrnGetLastUploadDateRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                    ' typed row; an index outside 0 to Count-1 throws from the Rows collection.
                    Return CType(Me.Rows(index),pLorvoVexIndexTrnGetLastUploadDateRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexIndexTrnGetLastUploadDateRow(ByVal row As pLorvoVexIndexTrnGetLastUploadDateRow)
                ' The row should come from NewpLorvoVexIndexTrnGetLastUploadDateRow of this table;
                ' the Rows collection rejects a row that belongs to another table or is already
                ' added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexIndexTrnGetLastUploadDateRow(ByVal ValueDate As Date, ByVal qIndexBenchmark As String) As pLorvoVexIndexTrnGetLastUploadDateRow
                Dim rowpLorvoVexIndexTrnGetLastUploadDateRow As pLorvoVexIndexTrnGetLastUploadDateRow = CType(Me.NewRow,pLorvoVexIndexTrnGetLastUploadDateRow)
                ' Array positions follow the column order set in InitClass: ValueDate at 0 and
                ' qIndexBenchmark at 1, so swapping the arguments here would put the wrong value
                ' into each column.
                Dim columnValuesArray() As Object = New Object() {ValueDate, qIndexBenchmark}
                ' Column rules apply to these values, so a benchmark longer than 20 characters or
                ' a null benchmark makes the add fail rather than store a bad row.
                rowpLorvoVexIndexTrnGetLastUploadDateRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexIndexTrnGetLastUploadDateRow)
                Return rowpLorvoVexIndexTrnGetLastUploadDateRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema into a new instance made by CreateInstance;
                ' InitVars then binds that instance's column fields to its own columns by name.
                Dim cln As pLorvoVexIndexTrnGetLastUploadDateDataTable = CType(MyBase.Clone,pLorvoVexIndexTrnGetLastUploadDateDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this, so copies are of this typed class and the cast in
                ' Clone holds.
                Return New pLorvoVexIndexTrnGetLastUploadDateDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a name that the Columns collection lacks gives Nothing, so the field
                ' would be empty instead of an error being raised here.
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their ItemArray positions used by
                ' the add overload above.
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqIndexBenchmark = New Global.System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                ' A read-only column can be given a value on a new row, but it can't be changed
                ' once the row is in the table.
                Me.columnValueDate.ReadOnly = true
                Me.columnqIndexBenchmark.AllowDBNull = false
                ' Strings over 20 characters are rejected, not truncated.
                Me.columnqIndexBenchmark.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexIndexTrnGetLastUploadDateRow() As pLorvoVexIndexTrnGetLastUploadDateRow
                ' The new row is detached and has no effect on the table until it is passed to an
                ' add method.
                Return CType(Me.NewRow,pLorvoVexIndexTrnGetLastUploadDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table builds passes through here, which is what makes the typed
                ' casts elsewhere in the class valid.
                Return New pLorvoVexIndexTrnGetLastUploadDateRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexIndexTrnGetLastUploadDateRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, and the typed event args are built only when a
                ' handler is attached, so an unobserved table allocates nothing extra.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexIndexTrnGetLastUploadDateRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnGetLastUploadDateRowChanged(Me, New pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnGetLastUploadDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same pattern as OnRowChanged but runs before the change takes
                ' effect, so an exception thrown by a handler stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexIndexTrnGetLastUploadDateRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnGetLastUploadDateRowChanging(Me, New pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnGetLastUploadDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is in the Deleted state, so handlers can read its values only
                ' through DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexIndexTrnGetLastUploadDateRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnGetLastUploadDateRowDeleted(Me, New pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnGetLastUploadDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexIndexTrnGetLastUploadDateRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexIndexTrnGetLastUploadDateRowDeleting(Me, New pLorvoVexIndexTrnGetLastUploadDateRowChangeEvent(CType(e.Row,pLorvoVexIndexTrnGetLastUploadDateRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexIndexTrnGetLastUploadDateRow(ByVal row As pLorvoVexIndexTrnGetLastUploadDateRow)
                ' Remove takes the row out at once instead of marking it Deleted, so no pending
                ' deletion stays behind for a later update to apply.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The type describes the serialized table as zero or more elements from the XML
                ' Schema namespace followed by one diffgram element, plus two fixed attributes
                ' that name the DataSet namespace and this table's type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value that makes the schema treat maxOccurs as
                ' unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required, with a minimum of one occurrence, while the
                ' schema elements before it are optional.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fresh DataSet instance supplies the namespace value, so no existing data is
                ' read.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexIndexTrnGetLastUploadDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' written out and compared byte by byte with the DataSet's schema. If one matches,
                ' the method returns without adding a duplicate. For example, the first call adds
                ' the schema, and a second call for the same DataSet finds equal bytes and skips
                ' the add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is emptied before
                            ' each write to keep bytes from an earlier candidate out of the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of unequal length can't match, so the byte loop runs only
                            ' when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1;
                                ' only reaching the end means all bytes matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' For example, with two 500-byte streams that differ at byte 10,
                                ' Position stops at 11, not 500, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns early from inside the
                        ' loop or an exception is thrown.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace is absent from the set or no stored schema
                ' matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGetPivotBenchmarkDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGetPivotBenchmarkDataRow)
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the columns are set up while the
            ''' table is in initialization mode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGetPivotBenchmarkData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data, and InitVars then
                ' binds the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still in the Deleted state remain in Rows, so they are counted until
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPivotBenchmarkDataRow
                Get
                    ' Indexing is the same as in the other table: a cast of Rows(index), with
                    ' out-of-range indexes throwing from the collection.
                    Return CType(Me.Rows(index),spGetPivotBenchmarkDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed versions of the base row events: handlers receive the row as
            ''' spGetPivotBenchmarkDataRow through spGetPivotBenchmarkDataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPivotBenchmarkDataRowChanging As spGetPivotBenchmarkDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPivotBenchmarkDataRowChanged As spGetPivotBenchmarkDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPivotBenchmarkDataRowDeleting As spGetPivotBenchmarkDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
