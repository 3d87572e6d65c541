' Defines two strongly typed DataTables nested in the dsCALSAVOAccounting DataSet, each wrapping
' its base Rows collection so callers get typed rows instead of plain DataRow objects. The first
' table adds, removes, creates and clones typed rows, and forwards each base row event as a typed
' event. It also supplies the XML schema used when the table is serialized, registering the
' DataSet schema in the caller's schema set at most once per matching copy. The second table
' builds its own structure through InitClass between BeginInit and EndInit, or copies settings
' from an existing table. It exposes its columns, row count, typed indexer and change events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted, since it reads Rows.Count directly.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                Get
                    ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                    ' always builds the typed row class; an index outside 0..Count-1 throws from
                    ' Rows.
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' Adding a row that already belongs to this or another table throws from Rows.Add,
                ' so detach or copy such rows first.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                ' NewRow goes through NewRowFromBuilder, which is why the result can be cast to
                ' the typed row.
                Dim rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow = CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' An Object(-1) array has zero elements, so no column values are written and every
                ' column keeps its default.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow.ItemArray = columnValuesArray
                ' The row is attached before it is returned, so the caller gets a row already
                ' counted in Count and already reported through the RowChanged events.
                Me.Rows.Add(rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                Return rowpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure only, not rows; InitVars then runs on the copy
                ' so any per-column fields point at the clone's own columns rather than the
                ' source's.
                Dim cln As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a fresh instance, for example during
                ' Clone, so the copy keeps this typed class.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable()
            End Function
            
            ''' <summary>
            ''' Called after Clone and after deserialization to rebind cached column fields; with no
            ''' columns to rebind here, it does nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Has no columns to create, so the table keeps whatever structure is loaded into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow() As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow
                ' Returns a detached row; it joins the table only after
                ' AddpaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow or Rows.Add.
                Return CType(Me.NewRow,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row the table creates comes through here, which is what makes the typed
                ' casts in the indexer and the event handlers hold.
                Return New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to expect, for example when it builds typed
                ' row arrays.
                Return GetType(paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so subscribers to the plain RowChanged event are told
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, and the row is cast
                ' to the typed row so handlers need no cast of their own.
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed; an exception thrown by a handler at either
                ' level stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is marked Deleted, so handlers reading its current
                ' values will get an error.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the deletion is applied, so handlers can still read the row's
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting(Me, New paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow(ByVal row As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
                ' Removing a row this way drops it outright rather than marking it Deleted, so no
                ' deletion is kept for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes this table inside a serialized document:
                ' any content from the XML Schema namespace followed by a diffgram element.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the inline schema part be absent
                ' or repeat any number of times; Lax validates it only where a definition is
                ' known.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part must appear at least once, so a serialized table always
                ' carries its row data block.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing both attributes ties the serialized form to this DataSet's namespace and
                ' to this exact table type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Adds the DataSet schema to xs only when no schema with the same target namespace
                ' already serializes to the same bytes, so repeated calls do not register
                ' duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1, and each stored schema
                        ' with the same target namespace is serialized into s2 for a byte
                        ' comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so a single stream can be reused for every
                            ' stored schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths are skipped without reading,
                            ' because they cannot pass the comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test; with 500-byte streams
                                ' that differ at byte 37, both positions stop at 38, which is not
                                ' 500, so the next stored schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and dsSchema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none of the stored
                ' ones matched, so the DataSet schema is registered before the type is returned.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so that the structure is built under the
                ' name the DataSet uses to find this table.
                Me.TableName = "pBoAAAGLChartCalsavoSelectForMJ"
                ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
                ' applied as a single initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies the settings of an existing table; table.DataSet must not be Nothing,
                ' because every comparison below reads from it.
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the owning DataSet, so a table
                ' that follows its DataSet keeps following it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name; for example, en-US against an en-US
                ' DataSet copies nothing, while de-DE against it sets the locale explicitly.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Like the two checks above, Namespace is set only when it differs, which keeps an
                ' inherited namespace inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since neither is
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' must follow to rebind the cached column fields.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Gives callers the column object itself, so lookups and expressions can use
                    ' it without a string name.
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached Description column field.
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' As with the first table, rows marked Deleted but not yet accepted still
                    ' count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectForMJRow
                Get
                    ' An index outside 0..Count-1 throws from Rows; the cast relies on every row
                    ' in the table being the typed row class.
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectForMJRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, raised before a change to a row of this table is
            ''' committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanging As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to a row of this table has
            ''' been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowChanged As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
