' Defines two strongly typed tables nested in the dsCALSAVOAccounting DataSet, each over rows of
' its own row class. The sp_GetGLItemCodeDataTable has one string column, qGLCode, and turns the
' base table's row-change notifications into typed events that pass the typed row. Its shared
' GetTypedTableSchema describes the table for XML serialization and puts the DataSet's schema into
' the caller's schema set unless an identical copy is already there. The
' spCreateFeeAccrualJournalPMEOMDataTable sets its name and columns in its constructor, can copy
' table-level settings from another table, and offers a count, an index and an add method over its
' rows.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetGLItemCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetGLItemCodeRow)
            
            ''' <summary>
            ''' Like the other three events of this table, this is raised only from the matching
            ''' OnRow override below, after the base notification and only if a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanging As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanged As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleting As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleted As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from a single value, so callers never touch ItemArray or
            ''' column order themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetGLItemCodeRow(ByVal qGLCode As String) As sp_GetGLItemCodeRow
                ' NewRow returns a detached row built by NewRowFromBuilder, which is why the cast
                ' to the typed row succeeds.
                Dim rowsp_GetGLItemCodeRow As sp_GetGLItemCodeRow = CType(Me.NewRow,sp_GetGLItemCodeRow)
                Dim columnValuesArray() As Object = New Object() {qGLCode}
                ' The value is assigned while the row is still detached, because qGLCode is
                ' read-only once the row is in the table; a value longer than 6 characters is
                ' rejected here, before Rows.Add.
                rowsp_GetGLItemCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetGLItemCodeRow)
                Return rowsp_GetGLItemCodeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance created by CreateInstance, so
                ' the cast to this type holds.
                Dim cln As sp_GetGLItemCodeDataTable = CType(MyBase.Clone,sp_GetGLItemCodeDataTable)
                ' Re-reads the typed column field from the clone's own Columns, so the clone does
                ' not refer to a column of this table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class whenever it needs a fresh table of this type, as in
                ' Clone.
                Return New sp_GetGLItemCodeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name, so it depends on InitClass or deserialization
                ' having already created a column called qGLCode.
                Me.columnqGLCode = MyBase.Columns("qGLCode")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A string column with no expression, written to XML as an element.
                Me.columnqGLCode = New Global.System.Data.DataColumn("qGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                ' Read-only only forbids changes after a row is added to the table, so
                ' Addsp_GetGLItemCodeRow can still fill it on the detached row.
                Me.columnqGLCode.ReadOnly = true
                ' Caps the string at 6 characters; for example "ABC123" is accepted and "ABC1234"
                ' is rejected.
                Me.columnqGLCode.MaxLength = 6
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetGLItemCodeRow() As sp_GetGLItemCodeRow
                ' Gives a detached, empty row that the caller fills and then adds with
                ' Addsp_GetGLItemCodeRow.
                Return CType(Me.NewRow,sp_GetGLItemCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes every row this table creates an instance of the typed row class.
                Return New sp_GetGLItemCodeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetGLItemCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged listeners are notified before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden backing delegate is Nothing when no handler is attached, and then the
                ' typed event args are never built.
                If (Not (Me.sp_GetGLItemCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowChanged(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change.
                If (Not (Me.sp_GetGLItemCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowChanging(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row passed here has already been deleted, so its current values can no
                ' longer be read.
                If (Not (Me.sp_GetGLItemCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleted(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised while the row is still intact, so its values can still be read before it
                ' is deleted.
                If (Not (Me.sp_GetGLItemCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleting(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                ' Takes the row out of the collection at once instead of marking it deleted for a
                ' later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named in the XmlSchemaProvider attribute on the typed table classes, so XML
            ''' serialization calls it to describe the table type and to make sure the DataSet's
            ''' schema is in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard lets an inline XML Schema appear any number of times, from
                ' none upward.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one diffgram element, in which the table's rows are
                ' carried.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and this table's type name, so
                ' the schema points back to this exact table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetGLItemCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet's schema, targeted at the DataSet namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If nothing is registered under that namespace, the schema is simply added at the
                ' end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each registered schema
                        ' under the same namespace is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that no bytes from an earlier
                            ' schema remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different written length are skipped without reading a
                            ' byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step and stops at the first pair of
                                ' unequal bytes or when s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means an equal copy is already in xs, so
                                ' it returns without adding a second one.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed even when the loop returns early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualJournalPMEOMDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualJournalPMEOMRow)
            
            ''' <summary>
            ''' Builds an empty table named after the stored procedure with its columns already set
            ''' up by InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualJournalPMEOM"
                ' InitClass runs between BeginInit and EndInit, so the column setup is applied
                ' together when EndInit is called.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings, but not columns or rows, from an existing table. It
            ''' expects that table to belong to a DataSet, because table.DataSet is read for each
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its DataSet; otherwise the new table keeps its defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data before InitVars
                ' runs.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Hidden from property browsers, and always equal to Rows.Count.
            ''' </summary>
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalPMEOMRow
                Get
                    ' An index outside 0 to Count - 1 fails in Rows and not here; the cast holds
                    ' because the table only creates typed rows.
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalPMEOMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events of this table carry the typed row and are declared alongside the
            ''' change and delete notifications.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanging As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanged As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleting As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleted As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created for this table, as Rows.Add requires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
