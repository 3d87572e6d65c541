' Defines typed ADO.NET table classes nested in the dsCALSAVOAccounting DataSet: a lookup table's
' event, removal and schema members, and a complete two-column count table. Each override passes a
' base DataTable row notification on to the base class first, then raises it again as a typed
' event carrying the typed row and the action. The count table builds its GLCount and BlockGLCount
' columns in InitClass when constructed directly. When it is deserialized or cloned, InitVars
' instead re-links its column fields to columns that already exist, found by name.
' GetTypedTableSchema describes a table for XML serialization and registers the DataSet schema
' with the caller's schema set.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Base handling runs before the typed RowChanged event, so plain DataTable.RowChanged
            ''' subscribers are notified ahead of typed ones. The cast throws InvalidCastException
            ''' if e.Row is not a paaDORDAVIOPaymentModeCalsavoLookUpRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanged(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by a handler propagates out
            ''' of the edit, Add or AcceptChanges call that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanging(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row of this table has been deleted, following the base RowDeleted
            ''' notification.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, so handlers can still read the row's values through the
            ''' typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row from the table entirely rather than marking it Deleted,
            ''' so no pending deletion is left for a later update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a schema type that describes the table as any number of XML Schema elements
            ''' followed by one diffgram element, with fixed attributes naming the DataSet namespace
            ''' and this table class. The DataSet's own schema is then added to xs unless a schema
            ''' that compares equal is already registered under the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the serializable schema
                ' used below.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear
                ' any number of times or not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a matching schema is available
                ' and otherwise skips them.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the type to the namespace of the DataSet instance created
                ' above.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOPaymentModeCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace are candidates for the comparison.
                ' An empty xs goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated for each candidate so its bytes never carry over
                            ' from the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal serialized length is a cheap filter, and schemas of different
                            ' length skip the byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops after the
                                ' first pair that differs or once s1 has been read to its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so type is returned
                                ' and dsSchema is not added a second time.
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
                ' Reached when the namespace is absent or no candidate compared equal. Adding here
                ' keeps the schema set able to resolve the fixed namespace attribute.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable
            Inherits System.Data.TypedTableBase(Of pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            
            ''' <summary>
            ''' Set by InitClass in a newly built table, or re-looked-up by InitVars after
            ''' deserialization or Clone. It is read through GLCountColumn.
            ''' </summary>
            Private columnGLCount As System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the BlockGLCount column, assigned on the same two paths as columnGLCount.
            ''' </summary>
            Private columnBlockGLCount As System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass so the columns are created in a table that already
            ''' has its final name. BeginInit and EndInit bracket the column setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAAGLChartCalsavoSelectRecCntBlockCnt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows.
            ''' CaseSensitive, Locale and Namespace are set explicitly only where the source differs
            ''' from its own DataSet, so matching values stay inherited. table.DataSet is
            ''' dereferenced, so the source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, a table using en-US
                ' in a DataSet using en-US keeps the inherited locale.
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
            ''' The base constructor restores the serialized columns. InitVars then re-links the
            ''' fields by name, and InitClass is not called because that would add a second GLCount
            ''' and BlockGLCount.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns Nothing if InitVars looked the column up by name and no column of that name
            ''' existed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGLCount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BlockGLCountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBlockGLCount
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows in Deleted state that have not yet been
            ''' accepted. Browsable(false) hides it from property grids.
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
            ''' Indexes Rows directly, so an index outside 0 to Count-1 throws from the row
            ''' collection. The cast holds because NewRowFromBuilder creates every row as the typed
            ''' row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Get
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four events is raised by the matching OnRow override below, after the
            ''' base DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted As pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow. Adding a row that is already attached to
            ''' a table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal GLCount As Integer, ByVal BlockGLCount As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Dim rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Dim columnValuesArray() As Object = New Object() {GLCount, BlockGLCount}
                ' Values go in before Rows.Add because both columns are read-only, and read-only
                ' columns reject edits once the row is attached. ItemArray follows column order,
                ' so AddpBoAAAGLChartCalsavoSelectRecCntBlockCntRow(12, 3) gives GLCount 12 and
                ' BlockGLCount 3.
                rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.ItemArray = columnValuesArray
                ' Adding fires the Changing and Changed events with action Add through the
                ' overrides below.
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Return rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnGLCount = MyBase.Columns("GLCount")
                Me.columnBlockGLCount = MyBase.Columns("BlockGLCount")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnGLCount = New System.Data.DataColumn("GLCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCount)
                Me.columnBlockGLCount = New System.Data.DataColumn("BlockGLCount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockGLCount)
                ' ReadOnly is set after the columns are added. From then on, assigning either
                ' column of an attached row throws ReadOnlyException.
                Me.columnGLCount.ReadOnly = true
                Me.columnBlockGLCount.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow() As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base RowChanged handlers run first, then the typed event is raised with the same
                ' action, such as Add, Change or Commit.
                MyBase.OnRowChanged(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row change is applied. An exception from a handler propagates
                ' to the caller that made the change.
                MyBase.OnRowChanging(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised after deletion. Reading the row's values here needs the Original version,
                ' because a deleted row has no current values.
                MyBase.OnRowDeleted(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised while the row's values are still readable, before it moves to Deleted
                ' state.
                MyBase.OnRowDeleting(e)
                RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
