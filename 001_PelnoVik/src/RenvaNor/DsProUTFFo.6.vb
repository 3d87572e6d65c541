' Two strongly typed tables nested in the DsProUTFFo DataSet wrap a plain DataTable so callers get
' typed rows and typed row events. Rows come from NewRow, which the base table routes through
' NewRowFromBuilder to build the typed row class. Clone routes through CreateInstance and then
' InitVars. Each DataTable row notification is passed to the base class first and then re-raised
' as a typed event when someone has subscribed. The first table also supplies the XML schema used
' when it is serialized on its own, and registers the DataSet's schema in the caller's schema set
' only once.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_CheckUTFFOPosDataTable
            Inherits TypedTableBase(Of sp_CheckUTFFOPosRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, so handlers see the row before the delete is applied and
            ''' while its current values are still readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckUTFFOPosRowDeleting As sp_CheckUTFFOPosRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckUTFFOPosRowDeleted As sp_CheckUTFFOPosRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already made, normally one from Newsp_CheckUTFFOPosRow,
            ''' because a row belonging to another table is refused by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckUTFFOPosRow(ByVal row As sp_CheckUTFFOPosRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckUTFFOPosRow() As sp_CheckUTFFOPosRow
                ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed
                ' row succeeds.
                Dim rowsp_CheckUTFFOPosRow As sp_CheckUTFFOPosRow = CType(Me.NewRow,sp_CheckUTFFOPosRow)
                ' A zero-length array assigns no column values, so the row is added holding
                ' whatever defaults NewRow gave it.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_CheckUTFFOPosRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_CheckUTFFOPosRow)
                Return rowsp_CheckUTFFOPosRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance, so the result is already this
            ''' typed class and the cast cannot fail for that reason.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_CheckUTFFOPosDataTable = CType(MyBase.Clone,sp_CheckUTFFOPosDataTable)
                ' Runs on the copy so any cached members point at the copy's own columns rather
                ' than at this table's.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a fresh table of the same kind, as in Clone;
            ''' returning the base type here would break the casts in Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_CheckUTFFOPosDataTable()
            End Function
            
            ''' <summary>
            ''' The body is empty, so Clone and deserialization have nothing to rebind for this
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' The body is empty, so the constructor adds no columns to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Creates a detached row that is not in Rows until it is passed to
            ''' Addsp_CheckUTFFOPosRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckUTFFOPosRow() As sp_CheckUTFFOPosRow
                Return CType(Me.NewRow,sp_CheckUTFFOPosRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, and it is the only place the typed row object is
            ''' created, so every row in this table is a sp_CheckUTFFOPosRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_CheckUTFFOPosRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it needs to create typed row
            ''' arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_CheckUTFFOPosRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' VB's hidden backing field for the event is Nothing when no handler is attached,
                ' so the typed event arguments are only built when someone is listening.
                If (Not (Me.sp_CheckUTFFOPosRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckUTFFOPosRowChanged(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row,sp_CheckUTFFOPosRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The base call comes first, so plain DataTable RowChanging handlers run before the
            ''' typed handlers, and an exception thrown by either stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_CheckUTFFOPosRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckUTFFOPosRowChanging(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row,sp_CheckUTFFOPosRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' e.Row is cast to the typed row, which holds because NewRowFromBuilder creates all
            ''' rows of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_CheckUTFFOPosRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_CheckUTFFOPosRowDeleted(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row,sp_CheckUTFFOPosRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the delete is applied, so typed handlers can still read the row's
            ''' current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_CheckUTFFOPosRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_CheckUTFFOPosRowDeleting(Me, New sp_CheckUTFFOPosRowChangeEvent(CType(e.Row,sp_CheckUTFFOPosRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Calls Rows.Remove, which takes the row out of the collection at once rather than
            ''' marking it deleted for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckUTFFOPosRow(ByVal row As sp_CheckUTFFOPosRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type that describes this table when it is written as XML: any
            ''' elements from the XML Schema namespace, then the diffgram content, plus two fixed
            ''' attributes naming the owning DataSet's namespace and this table's class name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet is created only to read its namespace and serializable schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard takes zero to unbounded elements from the XML Schema
                ' namespace, with lax validation, so inline schema content may be absent or
                ' repeated.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram namespace with MinOccurs 1, so the data
                ' part must appear at least once; MaxOccurs keeps its default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed value ties the table to the namespace of the DataSet that contains it.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed value records the typed table class name, so a reader can tell which
                ' table type the XML describes.
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckUTFFOPosDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs at most once; the checks below skip the add
                ' when an identical schema is already registered under the same target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when some schema already uses this target namespace is the more costly byte
                ' comparison needed; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 holds our schema's serialized bytes once, and every registered
                        ' candidate is written into s2 to compare against it.
                        dsSchema.Write(s1)
                        ' Walks every schema registered under the target namespace, because there
                        ' may be more than one.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is emptied before each candidate, so bytes from the previous
                            ' schema cannot mix into this comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length cannot match, so the byte loop runs only
                            ' for candidates of the same length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams one byte at a time and stops at the first
                                ' difference or at the end. For two 500-byte streams differing at
                                ' index 10, both reads at that index advance the position, so the
                                ' loop exits with s1.Position at 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position reaches the length only if every byte matched, as
                                ' in a 500-byte stream left at 500. A match returns without
                                ' adding, so no duplicate schema lands in xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early return when a
                        ' match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema uses the namespace or none matched byte for byte, so the
                ' DataSet schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spGenIncomeDistributionDataTable
            Inherits TypedTableBase(Of spGenIncomeDistributionRow)
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so any schema set up there is treated as
            ''' one batch and checked only once EndInit runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spGenIncomeDistribution"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table and adds no rows. table.DataSet must not be
            ''' Nothing, because the comparisons below read its properties and would throw a
            ''' NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its DataSet's
                ' value, so a value inherited from the DataSet stays inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal, and the locale is copied only when it differs from the
                ' DataSet's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with the settings above, the namespace is set only when the source differs
                ' from its DataSet, so an inherited namespace stays unset here.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from the serialized data, and InitVars then
            ''' runs against the restored columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Same as Rows.Count, including rows marked deleted but not yet accepted.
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
            ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count
            ''' minus 1 makes the row collection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGenIncomeDistributionRow
                Get
                    Return CType(Me.Rows(index),spGenIncomeDistributionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised only from the On-overrides in this class, after the
            ''' base DataTable has handled the same notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIncomeDistributionRowChanging As spGenIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIncomeDistributionRowChanged As spGenIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIncomeDistributionRowDeleting As spGenIncomeDistributionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGenIncomeDistributionRowDeleted As spGenIncomeDistributionRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be a detached row made by this table, as from
            ''' NewspGenIncomeDistributionRow; Rows.Add refuses a row from another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGenIncomeDistributionRow(ByVal row As spGenIncomeDistributionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The empty value array sets no columns, so the added row keeps the defaults from
            ''' NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGenIncomeDistributionRow() As spGenIncomeDistributionRow
                Dim rowspGenIncomeDistributionRow As spGenIncomeDistributionRow = CType(Me.NewRow,spGenIncomeDistributionRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowspGenIncomeDistributionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGenIncomeDistributionRow)
                Return rowspGenIncomeDistributionRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone creates the copy through CreateInstance, which makes the cast valid;
            ''' InitVars then refreshes the copy's members.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spGenIncomeDistributionDataTable = CType(MyBase.Clone,spGenIncomeDistributionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Must return this typed class, because Clone casts the base result to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGenIncomeDistributionDataTable()
            End Function
            
            ''' <summary>
            ''' The body is empty, so Clone and deserialization do no rebinding here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' The body is empty, so the constructor leaves the table with no columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row; it joins the table only through
            ''' AddspGenIncomeDistributionRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGenIncomeDistributionRow() As spGenIncomeDistributionRow
                Return CType(Me.NewRow,spGenIncomeDistributionRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow routes through here, which is what makes the casts to
            ''' spGenIncomeDistributionRow in this class hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGenIncomeDistributionRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base table the row class it uses when creating typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGenIncomeDistributionRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first and builds the typed arguments only when the hidden event field
            ''' shows a subscriber.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spGenIncomeDistributionRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGenIncomeDistributionRowChanged(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row,spGenIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the change is committed; an exception from the base or from a typed
            ''' handler stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGenIncomeDistributionRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGenIncomeDistributionRowChanging(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row,spGenIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is deleted, so handlers must not read its current
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGenIncomeDistributionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGenIncomeDistributionRowDeleted(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row,spGenIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete, so typed handlers still see the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGenIncomeDistributionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenIncomeDistributionRowDeleting(Me, New spGenIncomeDistributionRowChangeEvent(CType(e.Row,spGenIncomeDistributionRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
