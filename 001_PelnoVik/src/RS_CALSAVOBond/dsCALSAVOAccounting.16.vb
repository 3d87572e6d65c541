' Defines two strongly typed tables nested in the dsCALSAVOAccounting DataSet. The first holds one
' read-only string column, qGLCode, limited to 6 characters; the second sets up its name and
' columns in its constructors and can copy settings from an existing table. In both, rows are
' created through NewRow, which calls back into NewRowFromBuilder so each row is the typed row
' class, and the typed Add and Remove methods act on Rows. The base table's row events are
' re-raised as typed events after the base handlers run. GetTypedTableSchema describes the first
' table to XML serialization and registers the DataSet's schema in the caller's schema set unless
' a byte-identical copy is already there.
Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetGLItemCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetGLItemCodeRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging below; a handler that throws here aborts the pending
            ''' change before it is applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanging As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowChanged As sp_GetGLItemCodeRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, so the row's values can
            ''' still be read in a handler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleting As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLItemCodeRowDeleted As sp_GetGLItemCodeRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                ' The row must be detached and belong to this table's schema; adding a row that is
                ' already in a table makes the base collection throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetGLItemCodeRow(ByVal qGLCode As String) As sp_GetGLItemCodeRow
                ' NewRow goes through NewRowFromBuilder, so this cast always succeeds for rows
                ' made by this table.
                Dim rowsp_GetGLItemCodeRow As sp_GetGLItemCodeRow = CType(Me.NewRow,sp_GetGLItemCodeRow)
                ' ItemArray assigns values by column position, and this table has exactly one
                ' column, so the array holds only qGLCode.
                Dim columnValuesArray() As Object = New Object() {qGLCode}
                ' A qGLCode longer than 6 characters is rejected here because of the MaxLength set
                ' in InitClass, and the row is never added.
                rowsp_GetGLItemCodeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetGLItemCodeRow)
                Return rowsp_GetGLItemCodeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, so it is already
                ' this type and carries a copy of the columns but no rows.
                Dim cln As sp_GetGLItemCodeDataTable = CType(MyBase.Clone,sp_GetGLItemCodeDataTable)
                ' The cloned table's column field would still be empty or point at the source's
                ' column, so it is rebound to the clone's own qGLCode column.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base uses this for Clone and Copy; returning the typed class keeps copies
                ' typed instead of plain DataTables.
                Return New sp_GetGLItemCodeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name in this table's collection; if no column has that
                ' name the field ends up Nothing and typed accessors on rows fail.
                Me.columnqGLCode = MyBase.Columns("qGLCode")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Nothing as the expression means a plain stored column, and MappingType.Element
                ' writes it as a child element in XML.
                Me.columnqGLCode = New Global.System.Data.DataColumn("qGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                ' Read-only columns can still be filled when rows are loaded, but later edits to
                ' qGLCode on a row in the table throw.
                Me.columnqGLCode.ReadOnly = true
                Me.columnqGLCode.MaxLength = 6
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetGLItemCodeRow() As sp_GetGLItemCodeRow
                ' The returned row is detached; it joins the table only after a call to
                ' Addsp_GetGLItemCodeRow.
                Return CType(Me.NewRow,sp_GetGLItemCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Hook called by NewRow and by loading code, so every row this table creates is
                ' the typed row class.
                Return New sp_GetGLItemCodeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base which row type to use when it builds typed row arrays, for
                ' example from Select.
                Return GetType(sp_GetGLItemCodeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call first fires the standard RowChanged event, so plain DataTable
                ' subscribers hear about the change before typed ones.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, and the base row is
                ' cast to the typed row, which holds because NewRowFromBuilder created it.
                If (Not (Me.sp_GetGLItemCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowChanged(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base notification first, then the typed event
                ' carrying the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetGLItemCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowChanging(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row state is Deleted, so a handler reading current values
                ' throws; original values are still available.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetGLItemCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleted(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the delete is committed to the row, so typed handlers still see live
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetGLItemCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetGLItemCodeRowDeleting(Me, New sp_GetGLItemCodeRowChangeEvent(CType(e.Row,sp_GetGLItemCodeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetGLItemCodeRow(ByVal row As sp_GetGLItemCodeRow)
                ' Remove deletes the row and accepts that change at once, so it vanishes from Rows
                ' rather than staying as a Deleted row awaiting an update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization uses for this table. It is a
                ' sequence of two wildcard elements plus two fixed attributes naming the DataSet
                ' namespace and the table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits elements from the XML Schema namespace zero to
                ' unbounded times, which is where an inline schema travels.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard has minOccurs 1 and the default maxOccurs of 1, so exactly
                ' one diffgram element carrying the row data is expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                ' Lax processing validates wildcard content only when a matching schema is known,
                ' and skips it otherwise.
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetGLItemCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is added to xs below, but only if no identical schema with
                ' the same target namespace is already registered, so repeated calls do not add
                ' duplicates.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are serialized to memory so they can be compared as raw bytes.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate schema, so it is truncated before
                            ' each write to avoid comparing against leftovers.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte loop runs
                            ' only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each ReadByte advances both streams. With lengths of 100, all
                                ' bytes equal leaves s1.Position at 100; a mismatch at byte 40
                                ' stops the loop with Position 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full pass means identical schemas; the type is returned
                                ' without adding, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte, or when xs had none for
                ' that namespace.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass so the columns are built on a table that
                ' already carries its final name.
                Me.TableName = "spCreateFeeAccrualJournalPMEOM"
                ' BeginInit and EndInit bracket the column setup so the base defers some
                ' initialization until every column exists.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from another table, such as one of the same name in a DataSet
                ' being merged or deserialized. table.DataSet must not be Nothing, or the
                ' comparisons below throw.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's, so values that match keep following the DataSet if it changes later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are always
                ' copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base restores columns and rows from the serialized data, and InitVars then
                ' binds the typed column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that are still
                    ' waiting for AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalPMEOMRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the
                    ' base collection.
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalPMEOMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Like the events of the first table, these are meant to carry the typed row and the
            ''' action of the underlying DataTable row events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanging As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowChanged As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleting As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalPMEOMRowDeleted As spCreateFeeAccrualJournalPMEOMRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalPMEOMRow(ByVal row As spCreateFeeAccrualJournalPMEOMRow)
                ' Behaves like Rows.Add: a row that already belongs to a table, or that breaks a
                ' constraint, is rejected with an exception.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
