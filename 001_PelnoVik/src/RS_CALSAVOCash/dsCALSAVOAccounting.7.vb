' Defines typed ADO.NET DataTable classes nested in the dsCALSAVOAccounting DataSet. One table
' works with rows of type paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow. The second table,
' pBoAAAGLChartCalsavoSelectForMJ, exposes qGLCode and Description columns. Rows are created
' through NewRow, which reaches the NewRowFromBuilder override, so the casts to the typed row
' class succeed. Base DataTable row notifications are passed on as typed events after the base
' handler runs. For XML serialization, a shared schema method describes the table as a complex
' type that holds a diffgram, and adds the DataSet's schema to the caller's schema set unless an
' identical serialized copy is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes Rows by position and casts the result. An index outside 0 to Count-1 throws
            ''' from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adding raises OnRowChanging and then OnRowChanged with action Add, and those raise
            ''' the typed events further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' Rows.Add throws if the row already belongs to a table, so create it with
                ' NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow on this table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                ' NewRow goes through NewRowFromBuilder, so the object really is the typed row
                ' class and this cast holds.
                Dim rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' With an empty value array, no column is assigned, so the added row keeps each
                ' column's default value.
                Dim columnValuesArray() As Object = New Object() {}
                rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned. Any values the caller sets afterwards
                ' raise change events on this table.
                Me.Rows.Add(rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure without the rows and builds the copy through
                ' CreateInstance, which is why it can be cast back to this class. InitVars is then
                ' run on the copy.
                Dim cln As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone builds its copy through this method. Returning a plain DataTable
                ' here would make the cast in Clone fail.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
            End Function
            
            ''' <summary>
            ''' Clone and the deserialization path call this method. It has no statements in this
            ''' table, so it adds nothing to a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                ' Use this to create rows for the Add overload that takes a row, because the row
                ' then belongs to this table's schema.
                Return CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The DataTable base calls this from NewRow, so every row it creates for this
                ' table is the typed row class.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the row class to the DataTable base, matching the type that
                ' NewRowFromBuilder creates.
                Return GetType(paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed event below.
                MyBase.OnRowChanged(e)
                ' Raised only when a handler is attached. It wraps the row, cast to the typed
                ' class, together with the original DataRowAction.
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging handler, untyped or typed, cancels the
                ' pending change to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so handlers that read its
                ' current values get an exception.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, so handlers can still read the row's
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' Rows.Remove deletes the row and accepts the change at once. The row therefore
                ' leaves no Deleted version behind for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The complex type describes the table to the XML serializer. It is built in the
                ' same way whether or not the DataSet schema gets added to xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace, and lax processing validates them only when a declaration is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard keeps the default MaxOccurs of 1, so together with MinOccurs
                ' 1 it requires exactly one element from the DataSet diffgram namespace.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Both attributes carry fixed values: the DataSet namespace and this table's class
                ' name, so a reader can map the XML back to this type.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared only when xs already holds something under the DataSet
                ' schema's target namespace. Otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once, and each existing schema is then
                        ' compared against these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so bytes from an
                            ' earlier schema cannot remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ are skipped without a byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes agree. Two
                                ' 500-byte streams that differ at the 10th byte stop with
                                ' s1.Position at 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts the schema as already present, so
                                ' the method returns without calling xs.Add. In the example, a
                                ' Position of 10 falls short of 500, so the next schema is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed on every exit from the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched or none shared the namespace, so the
                ' DataSet schema is registered in the caller's set.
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
            ''' Column setup runs between BeginInit and EndInit, so the table applies it as a single
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAGLChartCalsavoSelectForMJ"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table but none of its columns or rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value. In the other cases the property is left unset, so it
                ' follows the DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, the culture name, rather than by
                ' reference.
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
            
            ''' <summary>
            ''' The base constructor restores the table from the serialized data, and InitVars then
            ''' runs against the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached columnqGLCode field rather than looking the column up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqGLCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached columnDescription field rather than looking the column up by
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, and hidden from property grids.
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
            ''' Positional access through Rows, with the result cast to the typed row class. An
            ''' out-of-range index throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectForMJRow
                Get
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectForMJRow)
                End Get
            End Property
            
            ''' <summary>
            ''' A typed counterpart of RowChanging, whose handlers receive the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanging As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' A typed counterpart of RowChanged, raised after the change has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanged As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
