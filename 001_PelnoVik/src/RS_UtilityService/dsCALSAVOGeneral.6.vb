' Defines two strongly typed tables nested in the dsCALSAVOGeneral dataset: one whose InitClass
' adds no columns, and one whose rows carry a qRepID and a RepDesc string. Rows are made by the
' base NewRow, which routes through NewRowFromBuilder so each row is the typed row class, and are
' then put in the table by the Add methods. The row-event overrides let the base DataTable handle
' each change first, then re-raise it as a typed event only when someone has subscribed.
' GetTypedTableSchema describes the first table to XML serialization and registers the dataset
' schema in the caller's schema set unless an identical copy is already there. The second table's
' three constructors cover plain creation, copying settings from an existing table, and
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORepWizLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizLookUpRow)
            
            ''' <summary>
            ''' Typed versions of the DataTable row events. The OnRow overrides below raise them
            ''' with the row already cast, so handlers need no casts of their own.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowChanged As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleting As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizLookUpRowDeleted As paaDORDAVIORepWizLookUpRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists, normally one from NewpaaDORDAVIORepWizLookUpRow on
            ''' this same table. The base Rows.Add throws if the row already belongs to a table, and
            ''' it fires the changing and changed events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Because InitClass here defines no
            ''' columns, there is nothing to pass in and the value array is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                Dim rowpaaDORDAVIORepWizLookUpRow As paaDORDAVIORepWizLookUpRow = CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
                ' An empty ItemArray sets no column values, so the row keeps whatever the table's
                ' columns default to.
                Dim columnValuesArray() As Object = New Object() {}
                rowpaaDORDAVIORepWizLookUpRow.ItemArray = columnValuesArray
                ' The row joins the table only here. Until then it is detached, and the event
                ' overrides fire for it at this point.
                Me.Rows.Add(rowpaaDORDAVIORepWizLookUpRow)
                Return rowpaaDORDAVIORepWizLookUpRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the table's structure without its rows and gets its new
            ''' instance from CreateInstance, so the cast to this type holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As paaDORDAVIORepWizLookUpDataTable = CType(MyBase.Clone,paaDORDAVIORepWizLookUpDataTable)
                ' Column fields are bound per instance, so the copy must rebind its own. Without
                ' this call it would point at nothing or at the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, as in
            ''' Clone. It must return this exact type, or the cast in Clone fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIORepWizLookUpDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds cached column fields after cloning or deserialization. The body is empty
            ''' because this table keeps no column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Sets up the table's columns. The body is empty, so calling it adds no columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. The caller sets its values and then
            ''' passes it to AddpaaDORDAVIORepWizLookUpRow, or it never appears in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizLookUpRow() As paaDORDAVIORepWizLookUpRow
                Return CType(Me.NewRow,paaDORDAVIORepWizLookUpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow creates rows through this, which is what makes the casts in the event
                ' overrides and in NewpaaDORDAVIORepWizLookUpRow hold. It must agree with GetRowType.
                Return New paaDORDAVIORepWizLookUpRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to expect. It names the same class that
            ''' NewRowFromBuilder constructs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIORepWizLookUpRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so plain RowChanged subscribers see the change before
            ''' typed subscribers do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The check reads the event's hidden backing field. With no handlers attached, it
                ' skips building the argument object.
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanged(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so a typed handler that throws here can stop the
            ''' change from happening.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowChanging(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked deleted. Handlers see a row whose current values can no
            ''' longer be read in the usual way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleted(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values can still be read. As in the other
            ''' overrides, the base handler runs first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizLookUpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizLookUpRowDeleting(Me, New paaDORDAVIORepWizLookUpRowChangeEvent(CType(e.Row,paaDORDAVIORepWizLookUpRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table completely, unlike DataRow.Delete, which
            ''' only marks it. A removed row leaves no deleted entry for a later update to send.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizLookUpRow(ByVal row As paaDORDAVIORepWizLookUpRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute on the table class. XML serialization calls it
            ''' to learn the table's schema type and to make sure the dataset's own schema is in the
            ''' set it passes in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' First wildcard: any number of elements, from none up to unbounded
                ' (Decimal.MaxValue), from the XML Schema namespace. This is where an inline
                ' schema can appear.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a matching schema is known and
                ' lets them through otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace is required,
                ' which holds the rows and their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader of the schema map
                ' the XML back to this dataset's namespace and to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORepWizLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Gets the whole dataset's schema. The steps below decide only whether to add it
                ' to xs; the type built above is returned either way.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace can be duplicates, so the byte
                ' comparison is skipped when xs has none.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate with that
                        ' namespace is then written into s2, and the two streams are compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears the previous candidate's bytes so that s2 holds only the
                            ' current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter. Schemas of different sizes
                            ' cannot match, so they skip the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end or at the first
                                ' differing byte. For two 120-byte schemas that differ at byte 40,
                                ' both reads move the position to 40, the loop stops, and 40 is
                                ' not 120, so there is no match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is already registered, so the method returns without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when xs had nothing for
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
        Partial Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            
            ''' <summary>
            ''' Plain construction. InitClass runs between BeginInit and EndInit, so the column
            ''' setup is finished as a single initialization before the table is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIORepWizCALSAVOSelectUngroupReportID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table, such as one read from XML or handed over by
            ''' the dataset. It does not call InitClass, so no columns are created here.
            ''' table.DataSet must not be Nothing, because it is read for each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's. Otherwise this table keeps inheriting them from the dataset it
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whether or not they differ
                ' from the dataset's.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the columns and rows from info, and
            ''' then InitVars binds the cached column fields to those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives callers the column object itself, so they can use it in expressions or lookups
            ''' instead of the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRepID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RepDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRepDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
            ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws from the base
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Get
                    Return CType(Me.Rows(index),paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed versions of the base row events for this table, carrying a typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanging As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanged As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleting As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleted As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by this table's NewRow. A row that already belongs to a table makes
            ''' the base Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. If the table's columns are set up with
            ''' qRepID before RepDesc, a call with "R1" and "Sales" gives qRepID = "R1" and RepDesc
            ''' = "Sales".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal qRepID As String, ByVal RepDesc As String) As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Dim rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow = CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                ' ItemArray fills columns by position, so this array's order must match the order
                ' of the table's columns.
                Dim columnValuesArray() As Object = New Object() {qRepID, RepDesc}
                rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow.ItemArray = columnValuesArray
                ' Adding the row fires the changing and changed events and checks the table's
                ' constraints, any of which can throw before the row is returned.
                Me.Rows.Add(rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Return rowpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
