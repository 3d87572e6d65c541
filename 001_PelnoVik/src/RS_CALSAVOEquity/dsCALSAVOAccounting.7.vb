' Holds two nested DataTable classes of the dsCALSAVOAccounting DataSet: the tail of a lookup
' table, and a table with two read-only integer columns, GLCount and BlockGLCount. Every
' row-change override first lets the base DataTable run, then raises the table's own typed event
' with the row cast to its row class, but only when a handler is attached. The second table builds
' its columns in InitClass for a fresh instance. After cloning or deserialization, the columns
' already exist, so InitVars re-reads them by name into the cached fields. GetTypedTableSchema
' describes the lookup table as an XML schema type and registers the DataSet schema in the
' caller's schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Inherits System.Data.TypedTableBase(Of paaDORDAVIOPaymentModeCalsavoLookUpRow)
            
            ''' <summary>
            ''' Calls the base first so the DataTable's own RowChanged event fires before the typed
            ''' one. Reading the hidden ...Event backing field skips building the event args when no
            ''' handler is attached. The cast assumes every row in this table is of the typed row
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanged(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed, using the same base-first, handler-check
            ''' pattern. An exception thrown from a typed handler propagates to whatever code
            ''' started the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowChanging(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already in the Deleted state here, so a handler that reads its current
            ''' values gets a DeletedRowInaccessibleException; only the Original version is
            ''' readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleted(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, so handlers can still read the row's current
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIOPaymentModeCalsavoLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIOPaymentModeCalsavoLookUpRowDeleting(Me, New paaDORDAVIOPaymentModeCalsavoLookUpRowChangeEvent(CType(e.Row,paaDORDAVIOPaymentModeCalsavoLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' DataRowCollection.Remove takes the row out of the table entirely instead of marking
            ''' it Deleted. A later adapter update therefore sees no pending delete for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIOPaymentModeCalsavoLookUpRow(ByVal row As paaDORDAVIOPaymentModeCalsavoLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type whose content is any number of XML Schema elements followed
            ''' by exactly one diffgram element. Two fixed attributes carry the DataSet namespace
            ''' and this table's type name. As a side effect, it adds the DataSet's schema to xs
            ''' unless an identical schema is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
                ' unbounded. Lax processing validates children only where a matching schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIOPaymentModeCalsavoLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace does a
                ' duplicate need checking. Otherwise control falls straight through to the Add
                ' below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 keeps the serialized DataSet schema for the whole loop, and each
                        ' candidate schema is written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from lingering and spoiling the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte walk runs only on equal lengths. Because the lengths match,
                            ' ReadByte never reaches the end of s2 first.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first unequal pair or at the end of s1. For a 400-byte
                                ' schema that matches throughout, s1.Position ends at 400. A
                                ' mismatch at the 37th byte leaves Position at 37.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. The existing
                                ' schema is reused and nothing is added to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs matched byte for byte, or when the namespace was
                ' absent.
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
            ''' Cached column references, set by InitClass for a new table or by InitVars after
            ''' clone or deserialization. Until one of those runs they are Nothing, and so are the
            ''' matching ...Column properties.
            ''' </summary>
            Private columnGLCount As System.Data.DataColumn
            
            Private columnBlockGLCount As System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so the column setup is applied as one initialization.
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
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only where the source differs from its own DataSet, so
            ''' otherwise this table follows the DataSet it joins. table.DataSet must not be
            ''' Nothing. No columns are created and the column fields stay unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture-name strings rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only has to bind the cached fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the raw row to the typed row class. An index outside 0 to Count - 1 throws
            ''' from the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                Get
                    Return CType(Me.Rows(index),pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the row-change overrides further down, each only
            ''' when at least one handler is attached.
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
            ''' The row must have come from this table's NewRow and must not already belong to a
            ''' table, or Rows.Add rejects it.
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
                ' Values are matched to columns by position, in the order InitClass added them.
                ' Arguments (12, 3) give GLCount = 12 and BlockGLCount = 3.
                Dim columnValuesArray() As Object = New Object() {GLCount, BlockGLCount}
                ' ItemArray is assigned while the row is still detached. The columns are ReadOnly,
                ' which blocks changes only once a row is in the table, so setting the values here
                ' succeeds.
                rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                Return rowpBoAAAGLChartCalsavoSelectRecCntBlockCntRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema without rows. InitVars then rebinds the fields
                ' so GLCountColumn and BlockGLCountColumn refer to the columns the clone actually
                ' holds.
                Dim cln As pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base DataTable calls this whenever it needs a new empty table of the same
                ' type, so copies stay typed.
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. A name that is missing from the collection leaves
                ' the field as Nothing rather than raising an error.
                Me.columnGLCount = MyBase.Columns("GLCount")
                Me.columnBlockGLCount = MyBase.Columns("BlockGLCount")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns are Integer with no expression and map to XML elements. Their add
                ' order fixes the ItemArray order used by the value-taking Add overload.
                Me.columnGLCount = New System.Data.DataColumn("GLCount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCount)
                Me.columnBlockGLCount = New System.Data.DataColumn("BlockGLCount", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockGLCount)
                ' ReadOnly is set last so it does not interfere with building the columns. After a
                ' row joins the table, assigning either column raises a ReadOnlyException.
                Me.columnGLCount.ReadOnly = true
                Me.columnBlockGLCount.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectRecCntBlockCntRow() As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow
                ' Returns a detached row. It becomes part of the table only after one of the Add
                ' overloads is called.
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow goes through this factory. That makes every row this table
                ' creates a typed row, which the casts in Item and the event overrides depend on.
                Return New pBoAAAGLChartCalsavoSelectRecCntBlockCntRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class to use when it builds typed row arrays.
                Return GetType(pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
            End Function
            
            ''' <summary>
            ''' Uses the same base-first pattern as the lookup table: the untyped RowChanged fires
            ''' before the typed event, which is raised only when subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanged(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Handlers run before the change is committed, and an exception thrown from one
                ' propagates to the code making the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChanging(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row is already Deleted here, so only its Original version can be read inside
                ' a handler.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleted(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires while the row's current values are still readable, before it is marked
                ' Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectRecCntBlockCntRowDeleting(Me, New pBoAAAGLChartCalsavoSelectRecCntBlockCntRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectRecCntBlockCntRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectRecCntBlockCntRow(ByVal row As pBoAAAGLChartCalsavoSelectRecCntBlockCntRow)
                ' Detaches the row completely rather than marking it Deleted, so no pending
                ' deletion remains for an adapter update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
