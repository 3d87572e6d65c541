' Two strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet. Each one wraps
' DataTable so callers get typed rows, typed indexers and typed row events without casting. The
' first table declares no column fields, and its InitVars and InitClass are empty, so its rows
' carry empty item arrays. Its GetTypedTableSchema builds an XML schema type for the table and
' registers the DataSet schema in the caller's schema set unless a byte-identical copy is already
' there. The second table keeps two column fields and offers three constructors: a new table, a
' copy of another table's settings, and deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        Inherits TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        
        ''' <summary>
        ''' Browsable(false) hides this row count from designer property grids; the value is just
        ''' the live Rows.Count, so it changes as rows are added or removed.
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
        ''' The cast cannot fail for rows the table created itself, because NewRowFromBuilder always
        ''' builds this row type; an index outside 0 to Count-1 throws from the underlying row
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            Dim rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            Return rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance, so the
            ' copy stays typed; InitVars then rebinds any column fields to the clone's own columns
            ' rather than the source's.
            Dim cln As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by DataTable's Clone and Copy machinery; returning the typed class here is
            ' what makes the cast in Clone valid.
            Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
        End Function
        
        ''' <summary>
        ''' Empty because this table keeps no column fields to look up by name after cloning or
        ''' deserializing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Empty because no columns are defined for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            Return CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied, forwarding the same row and action as the plain
            ' RowChanging event in typed form.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after a deletion; the row passed is the deleted row, so reading its current
            ' values may fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before a deletion takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            ' Rows.Remove drops the row from the collection at once, unlike DataRow.Delete, which
            ' only marks it as deleted until changes are accepted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including none; the diffgram part below needs at least one occurrence.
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
            ' A fresh DataSet instance supplies the namespace, so the fixed value always reflects
            ' the DataSet's design-time namespace, not that of any populated instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The same fresh instance gives the schema that is compared against and possibly added
            ' to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds a schema for this target namespace;
            ' otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate is rewritten into
                    ' s2 after SetLength(0) empties it, so leftover bytes from a longer earlier
                    ' candidate cannot affect the comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter before the byte-by-byte scan. Both
                        ' streams are rewound because writing left them at their ends.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte advances both streams. If lengths are 500 and bytes
                            ' differ at index 37, the loop stops with s1.Position at 38, not 500,
                            ' so the candidate is rejected and the next one is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already registered and the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return inside the loop, so both
                    ' memory streams are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAGLChartCalsavoSelectForMJDataTable
        Inherits TypedTableBase(Of pBoAAAGLChartCalsavoSelectForMJRow)
        
        ''' <summary>
        ''' Backs qGLCodeColumn; all typed access to that column goes through this field.
        ''' </summary>
        Private columnqGLCode As DataColumn
        
        ''' <summary>
        ''' Backs DescriptionColumn.
        ''' </summary>
        Private columnDescription As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass runs. BeginInit and EndInit bracket the setup so
            ' DataTable defers its initialization work until setup is done.
            Me.TableName = "pBoAAAGLChartCalsavoSelectForMJ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores schema and data from the serialized stream; InitVars
            ' must follow so column fields point at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the column object itself, for use in lookups, expressions or constraints rather
        ''' than reading values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLCodeColumn() As DataColumn
            Get
                Return Me.columnqGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectForMJRow
            Get
                Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectForMJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table, raised with its own row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectForMJRowChanging As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged for this table, raised after a row change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectForMJRowChanged As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
