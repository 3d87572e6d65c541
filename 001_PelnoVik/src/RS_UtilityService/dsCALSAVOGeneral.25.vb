' Defines two typed tables nested in the dsCALSAVOGeneral DataSet: the rest of
' _EmailSettingDataTable, and all of aaDORDAVIORepWizCalsavoDataTable, which has eleven required
' columns keyed on qRepID. A new aaDORDAVIORepWizCalsavoDataTable builds its columns and
' constraints in InitClass, between BeginInit and EndInit. A table rebuilt by deserialization or
' Clone already has its columns, so InitVars finds them by name and stores them in the column
' fields. Each row-event override runs the base DataTable handler first, then raises a typed event
' carrying the row cast to its row class. GetTypedTableSchema describes a table as a DataSet
' fragment and adds the DataSet schema to the given set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _EmailSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of _EmailSettingRow)
        
        ''' <summary>
        ''' Runs the base handler first, so plain DataTable.RowChanged subscribers are notified
        ''' before the typed _EmailSettingRowChanged event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The cast assumes every row in this table is an _EmailSettingRow; any other row type
            ' would throw here, after the base event has already run.
            RaiseEvent _EmailSettingRowChanged(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed; an exception from a handler propagates to the code
        ''' that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _EmailSettingRowChanging(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Relays a completed deletion; e.Row is the row now in the Deleted state, so its current
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _EmailSettingRowDeleted(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked Deleted, while handlers can still read its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _EmailSettingRowDeleting(Me, New _EmailSettingRowChangeEvent(CType(e.Row,_EmailSettingRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out of the table entirely instead of marking it
        ''' Deleted, so no pending delete is left for an update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_EmailSettingRow(ByVal row As _EmailSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table as a wrapper around a whole DataSet: any
        ''' inline XSD elements, then one diffgram element, tagged with the DataSet namespace and
        ''' the table type name. As a side effect it makes sure xs holds the DataSet's own schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway DataSet instance, created on each call, whose only use is to supply its
            ' namespace and serializable schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including not at all.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required exactly once, because MaxOccurs keeps its default
            ' of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed to the DataSet namespace, so a document that declares another namespace does
            ' not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_EmailSettingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema with the same target namespace may already be in the set; each one is
            ' compared to this DataSet's schema as serialized bytes before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and keeps the reference bytes for every comparison in the
                    ' loop below.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated first to stop bytes
                        ' from the previous schema leaking into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most non-matches without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 runs out or two bytes differ.
                            ' For 5-byte streams that differ at the third byte, ReadByte has
                            ' already advanced past that byte, so s1.Position stops at 3, not 5,
                            ' and the candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and is not added again.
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
            ' Reached when the namespace is absent from the set or none of its schemas matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORepWizCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORepWizCalsavoRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass when the table builds its own columns, and by
        ''' InitVars when the columns already exist. Until one of them runs, the fields are Nothing.
        ''' </summary>
        Private columnqRepID As Global.System.Data.DataColumn
        
        Private columnRepDesc As Global.System.Data.DataColumn
        
        Private columnArrCaption As Global.System.Data.DataColumn
        
        Private columnArrCtlType As Global.System.Data.DataColumn
        
        Private columnArrDefValue As Global.System.Data.DataColumn
        
        Private columnArrParamName As Global.System.Data.DataColumn
        
        Private columnRptPath As Global.System.Data.DataColumn
        
        Private columnSubSearchInfo As Global.System.Data.DataColumn
        
        Private columnVisible As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the name before InitClass runs. BeginInit and EndInit bracket the column and
        ''' constraint setup so the table finishes initializing once it is complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIORepWizCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without building columns, so the
        ''' column fields stay Nothing until InitVars runs. table.DataSet must not be Nothing,
        ''' because the comparisons below read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet; otherwise this table keeps its own values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than as objects.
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
        ''' The base constructor restores the columns from the serialized data, so InitVars is
        ''' needed to point the column fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These column accessors just return the cached fields. After Clone or deserialization
        ''' they are correct only because InitVars has rebound the fields by name.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrCaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrCaption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrCtlTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrCtlType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrDefValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrDefValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrParamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrParamName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRptPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubSearchInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSearchInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' DataRowCollection.Count also counts rows in the Deleted state until changes are
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORepWizCalsavoRow
            Get
                ' index runs from 0 to Count - 1; the row collection throws for anything outside
                ' that range.
                Return CType(Me.Rows(index),aaDORDAVIORepWizCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the DataTable row events, raised by the overrides at the end of the
        ''' class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowChanging As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowChanged As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowDeleting As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORepWizCalsavoRowDeleted As aaDORDAVIORepWizCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIORepWizCalsavoRow(ByVal row As aaDORDAVIORepWizCalsavoRow)
            ' The row must come from this table's NewRow and not already be attached. Adding it
            ' enforces the non-null columns and the unique qRepID, so a duplicate key throws and
            ' the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORepWizCalsavoRow(ByVal qRepID As String, ByVal RepDesc As String, ByVal ArrCaption As String, ByVal ArrCtlType As String, ByVal ArrDefValue As String, ByVal ArrParamName As String, ByVal RptPath As String, ByVal SubSearchInfo As String, ByVal Visible As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORepWizCalsavoRow
            ' Builds a detached row; it joins the table only at Rows.Add, after all values are
            ' set.
            Dim rowaaDORDAVIORepWizCalsavoRow As aaDORDAVIORepWizCalsavoRow = CType(Me.NewRow,aaDORDAVIORepWizCalsavoRow)
            ' Values must follow the column order set up in InitClass, so qRepID is element 0,
            ' KeyInDate element 9 and KeyInBy element 10; a reordered array would put values into
            ' the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qRepID, RepDesc, ArrCaption, ArrCtlType, ArrDefValue, ArrParamName, RptPath, SubSearchInfo, Visible, KeyInDate, KeyInBy}
            ' Assigning the array checks the column types and MaxLength, so a qRepID of 51
            ' characters is rejected here, before the row is added.
            rowaaDORDAVIORepWizCalsavoRow.ItemArray = columnValuesArray
            ' A Nothing argument leaves its column without a value, and every column here
            ' disallows nulls, so Rows.Add then throws instead of adding the row.
            Me.Rows.Add(rowaaDORDAVIORepWizCalsavoRow)
            Return rowaaDORDAVIORepWizCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRepID(ByVal qRepID As String) As aaDORDAVIORepWizCalsavoRow
            ' Uses the primary key set on qRepID by the constraint in InitClass. It returns
            ' Nothing when no row has that key, and matches case-sensitively only if CaseSensitive
            ' is set.
            Return CType(Me.Rows.Find(New Object() {qRepID}),aaDORDAVIORepWizCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone copies the structure only, not the rows. It builds the new table
            ' through CreateInstance, so the cast to this class holds.
            Dim cln As aaDORDAVIORepWizCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORepWizCalsavoDataTable)
            ' Rebinds the clone's column fields to its own columns, so its accessors do not refer
            ' to columns of the source table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base DataTable whenever it needs a new, empty table of this type, as
            ' in Clone and Copy.
            Return New aaDORDAVIORepWizCalsavoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name; if a column is missing, the DataColumnCollection
            ' indexer gives Nothing and the matching accessor returns Nothing.
            Me.columnqRepID = MyBase.Columns("qRepID")
            Me.columnRepDesc = MyBase.Columns("RepDesc")
            Me.columnArrCaption = MyBase.Columns("ArrCaption")
            Me.columnArrCtlType = MyBase.Columns("ArrCtlType")
            Me.columnArrDefValue = MyBase.Columns("ArrDefValue")
            Me.columnArrParamName = MyBase.Columns("ArrParamName")
            Me.columnRptPath = MyBase.Columns("RptPath")
            Me.columnSubSearchInfo = MyBase.Columns("SubSearchInfo")
            Me.columnVisible = MyBase.Columns("Visible")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets the ItemArray positions that
            ' AddaaDORDAVIORepWizCalsavoRow relies on.
            Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepID)
            Me.columnRepDesc = New Global.System.Data.DataColumn("RepDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepDesc)
            Me.columnArrCaption = New Global.System.Data.DataColumn("ArrCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrCaption)
            Me.columnArrCtlType = New Global.System.Data.DataColumn("ArrCtlType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrCtlType)
            Me.columnArrDefValue = New Global.System.Data.DataColumn("ArrDefValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrDefValue)
            Me.columnArrParamName = New Global.System.Data.DataColumn("ArrParamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrParamName)
            Me.columnRptPath = New Global.System.Data.DataColumn("RptPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptPath)
            Me.columnSubSearchInfo = New Global.System.Data.DataColumn("SubSearchInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSearchInfo)
            Me.columnVisible = New Global.System.Data.DataColumn("Visible", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisible)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final argument, true, makes this unique constraint the table's primary key,
            ' which Rows.Find in FindByqRepID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRepID}, true))
            Me.columnqRepID.AllowDBNull = false
            Me.columnqRepID.Unique = true
            ' String columns reject longer values when set, so qRepID and RepDesc each take at
            ' most 50 characters.
            Me.columnqRepID.MaxLength = 50
            Me.columnRepDesc.AllowDBNull = false
            Me.columnRepDesc.MaxLength = 50
            Me.columnArrCaption.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, which leaves these text columns with no practical
            ' length limit.
            Me.columnArrCaption.MaxLength = 2147483647
            Me.columnArrCtlType.AllowDBNull = false
            Me.columnArrCtlType.MaxLength = 2147483647
            Me.columnArrDefValue.AllowDBNull = false
            Me.columnArrDefValue.MaxLength = 2147483647
            Me.columnArrParamName.AllowDBNull = false
            Me.columnArrParamName.MaxLength = 2147483647
            Me.columnRptPath.AllowDBNull = false
            Me.columnRptPath.MaxLength = 2147483647
            Me.columnSubSearchInfo.AllowDBNull = false
            Me.columnSubSearchInfo.MaxLength = 2147483647
            Me.columnVisible.AllowDBNull = false
            Me.columnVisible.MaxLength = 2147483647
            ' KeyInDate is a Date column, so it is required but has no length limit.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy is the shortest text column, at most 20 characters.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORepWizCalsavoRow() As aaDORDAVIORepWizCalsavoRow
            ' Returns a detached row with no values set. Every column must be filled before
            ' AddaaDORDAVIORepWizCalsavoRow, because none allows nulls and none has a default.
            Return CType(Me.NewRow,aaDORDAVIORepWizCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow and the row collection produce aaDORDAVIORepWizCalsavoRow
            ' instances. Every CType to the row type in this class relies on it.
            Return New aaDORDAVIORepWizCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the row class to the base DataTable, consistent with the rows
            ' NewRowFromBuilder creates.
            Return GetType(aaDORDAVIORepWizCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Base handler first, then the typed event; the cast relies on the row type that
        ''' NewRowFromBuilder produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIORepWizCalsavoRowChanged(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a typed handler can check the proposed values in
        ''' e.Row and throw to stop the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIORepWizCalsavoRowChanging(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
