' Defines strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet: a lookup
' table whose rows are added with an empty value array, and a table holding a code column and a
' description column. Each table builds its own row type through NewRowFromBuilder, so NewRow, the
' Add methods and the Item indexer hand back rows of that type. Row change and delete
' notifications come from the base DataTable into the overridden On methods, which let the base
' run first and then raise a typed event only when a handler is attached. GetTypedTableSchema
' supplies the XML schema used when a table is serialized, adding the DataSet's schema to the
' caller's schema set unless a matching copy is already there. Cloning and deserialization call
' InitVars afterwards so that per-instance field state is set up again for the new object.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        Inherits TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        
        ''' <summary>
        ''' Reports the same number as Rows.Count and is hidden from property grids by
        ''' Browsable(false); rows marked deleted but not yet accepted are still counted.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            Get
                ' The cast succeeds because every row of this table comes from NewRowFromBuilder;
                ' an index outside 0 to Count - 1 throws from the Rows collection before any cast
                ' happens.
                Return CType(Me.Rows(index),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted notifications and are raised only from the On overrides below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            ' The row must have come from this table's NewRow; adding a row already in a table, or
            ' one that belongs to another table, throws from Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            ' NewRow goes through NewRowFromBuilder, so the result is already the typed row and
            ' the cast cannot fail.
            Dim rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            ' New Object(-1) {} is a zero-length array, so no column value is supplied to the new
            ' row.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow.ItemArray = columnValuesArray
            ' The row is attached and raises the Changing and Changed events with the Add action
            ' before it is returned to the caller.
            Me.Rows.Add(rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            Return rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure through CreateInstance, so the result is this
            ' typed class and InitVars then sets up the clone's own fields.
            Dim cln As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class keeps Clone and other base-class copies strongly typed
            ' instead of falling back to a plain DataTable.
            Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
        End Function
        
        ''' <summary>
        ''' Clone and deserialization call this to refresh per-instance fields; for this table it
        ''' sets nothing.
        ''' </summary>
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
        Public Function NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            Return CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Here the base DataTable learns which row class to create, which is what lets NewRow,
            ' the indexer and the Add methods cast safely.
            Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it creates row arrays, so it must name the same
            ' class that NewRowFromBuilder builds.
            Return GetType(paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first so that DataTable bookkeeping and untyped RowChanged
            ' handlers see the change before the typed handlers do.
            MyBase.OnRowChanged(e)
            ' The implicit backing field of the event is Nothing while no handler is attached, so
            ' no event argument object is built in that case.
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Changing handlers run before the change is committed, so an exception thrown from a
            ' handler here can stop the change.
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletedEvent) Is Nothing) Then
                ' For a deleted row the typed argument still carries the row, but reading its
                ' current values afterwards throws because the row is in the Deleted state.
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            ' Remove deletes the row and accepts the deletion at once, so no pending Deleted row
            ' stays behind for a later Update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The table is described to XML serialization as any number of XML Schema elements
            ' followed by one diffgram element, plus two fixed attributes naming the DataSet
            ' namespace and this table's type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and serializable
            ' schema; it holds no data.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue on MaxOccurs is how XmlSchemaAny expresses an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Leaving MaxOccurs at its default of 1 means exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds a schema for the same target namespace is a
            ' duplicate check needed; otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1 and then compared against each
                    ' existing schema written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write so that bytes from an earlier
                        ' candidate schema cannot linger in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules out a match, so the byte loop runs only for
                        ' same-length candidates; for example 2048 bytes against 2051 skips
                        ' straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per pass, and the loop stops
                            ' either when s1 is used up or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the existing schema is
                            ' reused and the DataSet schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no same-length candidate read through to its
            ' end, so the DataSet schema joins the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoAAAGLChartCalsavoSelectForMJDataTable
        Inherits TypedTableBase(Of pBoAAAGLChartCalsavoSelectForMJRow)
        
        ''' <summary>
        ''' Holds the DataColumn for qGLCode that qGLCodeColumn returns; typed row code reads and
        ''' writes that column through this reference.
        ''' </summary>
        Private columnqGLCode As DataColumn
        
        ''' <summary>
        ''' Holds the DataColumn behind DescriptionColumn, used the same way as columnqGLCode.
        ''' </summary>
        Private columnDescription As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass so the columns it defines belong to a table
            ' that already carries its final name.
            Me.TableName = "pBoAAAGLChartCalsavoSelectForMJ"
            ' BeginInit and EndInit bracket InitClass so the table treats the column setup as one
            ' initialization step instead of reacting to each change.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' This constructor copies table-level settings from an existing untyped table; the
            ' table must belong to a DataSet, since its DataSet properties are read on the
            ' following lines.
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the table overrides its DataSet's value, so a
            ' table that simply inherits keeps inheriting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, for example en-US against nb-NO, and copied only when
            ' they differ from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is likewise copied only when the source table sets its own value
            ' rather than using the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they do not inherit
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data, and
            ' InitVars then links the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLCodeColumn() As DataColumn
            Get
                ' Returns the stored column reference as it is, so it reads Nothing until that
                ' field has been set.
                Return Me.columnqGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including deleted rows whose deletion has not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectForMJRow
            Get
                ' Rows are created through this table's row builder, so the cast holds for any
                ' index from 0 to Count - 1.
                Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectForMJRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The RowChanging and RowChanged events carry the typed row and the DataRowAction, so
        ''' handlers can read qGLCode and Description without a cast.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectForMJRowChanging As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoAAAGLChartCalsavoSelectForMJRowChanged As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
