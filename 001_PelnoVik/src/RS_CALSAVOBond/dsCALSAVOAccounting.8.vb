Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization


Namespace RS_CALSAVOBond

    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            
            ''' <summary>
            ''' Counts every row in the collection, including rows already marked deleted but not
            ''' yet accepted.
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
            ''' Casts the base row to the typed row; an index outside 0 to Count minus 1 throws from
            ''' the underlying collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must be detached and created by this table's NewRow; adding a row owned by
            ''' another table, or one already added, throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                ' Creates a typed row through NewRow so the row builder override below produces
                ' the typed class.
                Dim rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' A zero-length array supplies no values, so assigning it to ItemArray sets no
                ' columns and the row keeps its default column values.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone calls CreateInstance to get a new typed table, then copies the
                ' schema into it.
                Dim cln As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
                ' Rebinds cached column references to the clone's own columns; with no columns
                ' shown for this table, nothing is bound.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what makes Clone and schema copies produce
                ' this type rather than a plain DataTable.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
            End Function
            
            ''' <summary>
            ''' Intended to bind column fields after cloning or deserialization; this table declares
            ''' none, so there is nothing to bind.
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
            ''' The returned row is detached: it is not in Rows until passed to the Add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                Return CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this whenever it builds a row, which guarantees every row
                ' in this table is the typed row class.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so untyped RowChanged listeners see the change before
            ''' the typed event fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Wraps the base event's row and action in a typed argument; the cast succeeds
                ' because every row comes from NewRowFromBuilder.
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Fires before the change is committed, so a handler that throws here stops the
                ' change.
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires the row is in the Deleted state, so reading its current
                ' column values throws.
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before deletion while the row's values are still readable.
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes and accepts in one step, so the row leaves the table entirely
            ''' and no Deleted row remains for a later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that serializers use for this table: a sequence of
                ' open content plus two fixed attributes naming the namespace and table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its namespace and serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Admits any number of XML Schema elements, validated only where a definition is
                ' available (Lax).
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model writes maxOccurs as unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Requires exactly one diffgram element, the format DataTable uses to carry row
                ' data and change state.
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
                attribute2.FixedValue = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is added to the set at most once per match, since
                ' several tables call this method with the same set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Looks for a byte-identical schema already registered under the same target
                ' namespace before adding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once, and each candidate schema
                        ' is serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so each candidate's bytes start at position zero with no
                            ' leftovers from the previous candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths cannot match, so the byte loop runs only for
                            ' equal-length pairs.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schemas match, so
                                ' the type is returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no matching schema is found, including when the namespace is
                ' present but every candidate differs.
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
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectForMJRow)
            
            ''' <summary>
            ''' Cached reference to the qGLCode column, returned by qGLCodeColumn; it stays Nothing
            ''' until assigned.
            ''' </summary>
            Private columnqGLCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the Description column, returned by DescriptionColumn.
            ''' </summary>
            Private columnDescription As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name and runs InitClass between BeginInit and EndInit, so column
                ' and constraint setup is applied as one batch.
                MyBase.New
                Me.TableName = "pBoAAAGLChartCalsavoSelectForMJ"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table without copying its columns
                ' or rows.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's, so values the source merely inherited stay inherited here; the
                ' source must belong to a DataSet or these reads throw.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two culture objects with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Restores the columns and rows from serialized data, after which InitVars points
                ' the cached column fields at the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached field rather than looking the column up by name on each
                    ' call.
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached Description column.
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes rows in the Deleted state until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectForMJRow
                Get
                    ' An index outside the row range throws from the underlying collection.
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectForMJRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, raised before a row change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanging As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a row change is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanged As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
